' Provides strongly typed row accessors for three tables of the DsProGenFo DataSet: the null-test
' and null-set members and three typed properties of the client-product row, the corporate-action
' row, and the constructor and properties of the joint-account row. Every accessor goes through
' the base DataRow indexer with a DataColumn object held by the row's owning typed table, so reads
' and writes get the indexer's type checks, change events and row-state rules. Getters cast the
' boxed column value and cannot return an empty column. Callers should test a nullable column with
' its Is...Null function before reading it, and clear it with the matching Set...Null sub rather
' than the property. With Option Strict Off, the CType calls on Object values are checked when
' they run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_UtilityService
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_MstClntPrd2Row
        Inherits DataRow
        
        ''' <summary>
        ''' Integer view of the isBond column. The getter unboxes the stored value. When the column
        ''' holds DBNull the cast throws, and the catch turns that into a StrongTypingException that
        ''' names the column and table and keeps the cast failure as its InnerException. Call
        ''' IsisBondNull first whenever the column may be empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property isBond() As Integer
            Get
                Try 
                    ' The DataColumn overload of the DataRow indexer reads the default row
                    ' version: the Proposed values while an edit is open, otherwise the Current
                    ' ones. A Deleted row therefore throws DeletedRowInaccessibleException here,
                    ' before the catch below is ever reached.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn),Integer)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is translated. For example, a row whose isBond is
                    ' DBNull produces this message, while a row holding 1 returns 1 straight from
                    ' the cast above.
                    Throw New StrongTypingException("The value for column 'isBond' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the indexer, which converts the value to the column's DataType
                ' and checks its constraints. It also raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged attached row to Modified.
                Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern as isBond, for the isStructured column: the value is unboxed to
        ''' Integer, and DBNull is reported as StrongTypingException. Use it with IsisStructuredNull
        ''' and SetisStructuredNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property isStructured() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'isStructured' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an Integer here always stores a real value, because an Integer cannot
                ' carry DBNull. The only way through this row to make the column empty again is
                ' SetisStructuredNull.
                Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of custody_no. Like the other wrapped getters it throws
        ''' StrongTypingException for DBNull, so an empty column never comes back as Nothing or as
        ''' an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property custody_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'custody_no' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column has a MaxLength, a longer string makes the indexer throw
                ' ArgumentException instead of storing the value.
                Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is...Null function in this row returns True when the column's default version holds
        ''' DBNull. This lets a caller decide how to handle an empty column before touching a getter
        ''' that would throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isacct_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.acct_noColumn)
        End Function
        
        ''' <summary>
        ''' Each Set...Null sub stores DBNull through the same indexer as a normal write, so the
        ''' same events and row-state change occur. A column with AllowDBNull set to False rejects
        ''' it with NoNullAllowedException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setacct_noNull()
            ' Convert.DBNull is the DBNull.Value singleton, so Isacct_noNull reports True after
            ' this runs, until another value is written.
            Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after Setprod_codeNull below, this returns True, and it switches back to False
        ''' as soon as any non-null value is assigned to prod_code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isprod_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setprod_codeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The joint-account row further down has its own Isclient_codeNull. Each reads the
        ''' client_code column object of its own table, so the two never see each other's data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.client_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            ' IsNull checks the same default row version the indexer uses, so on a row with an
            ' open edit it reports the proposed value of branch, not the original one.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.branchColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tableSELDALIX_MstClntPrd2.branchColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' BFECode and BFESubCode have separate null tests. Clearing one through its Set...Null sub
        ''' leaves the other untouched, because each sub writes a single column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFESubCodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFESubCodeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' date_open and date_close are tested independently, so a row can have either, both or
        ''' neither of them empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_openNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.date_openColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_openNull()
            Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswrap_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwrap_codeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' e_bank and e_bank_acc are separate columns with separate null states. A row can hold a
        ''' value in one while the other is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ise_bankNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.e_bankColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Sete_bankNull()
            Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ise_bank_accNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Sete_bank_accNull()
            Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            ' Reads only OP_ipColumn. Other columns of the row have no effect on the result.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.client_nameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_nameNull()
            Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.currencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcurrencyNull()
            ' Inside a BeginEdit block this change stays in the proposed version until EndEdit,
            ' and CancelEdit would restore the previous currency value.
            Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauto_deductNull() As Boolean
            ' Call this before reading auto_deduct through any accessor that casts the value,
            ' because a DBNull there cannot be converted to a typed value.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauto_deductNull()
            Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_closeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.date_closeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_closeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the isBond getter above. When this returns True, reading isBond throws, so a
        ''' caller that wants a fallback value such as 0 has to supply it at this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsisBondNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.isBondColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsisBondNull returns True and the isBond getter throws
        ''' StrongTypingException until a new Integer is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetisBondNull()
            Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsisStructuredNull() As Boolean
            ' Guard for the isStructured getter. It returns True exactly in the case where that
            ' getter would throw because the value is DBNull.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetisStructuredNull()
            Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscustody_noNull() As Boolean
            ' Guard for the custody_no getter. A stored empty string counts as a value here, so
            ' this returns False for it and only DBNull gives True.
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.custody_noColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcustody_noNull()
            Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FENNODEX_AIMS_CorpActionRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once by the constructor so that every accessor
        ''' can reach its DataColumn objects without recasting Me.Table.
        ''' </summary>
        Private tableFENNODEX_AIMS_CorpAction As FENNODEX_AIMS_CorpActionDataTable
        
        ''' <summary>
        ''' Declared Friend and takes a DataRowBuilder, which only the framework supplies when the
        ''' table creates a row, for example through NewRow or while loading data. Rows therefore
        ''' come from the table, not from direct construction outside the assembly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Runs after MyBase.New, which has tied the row to its table. The cast throws
            ' InvalidCastException if that table is not a FENNODEX_AIMS_CorpActionDataTable.
            Me.tableFENNODEX_AIMS_CorpAction = CType(Me.Table,FENNODEX_AIMS_CorpActionDataTable)
        End Sub
        
        ''' <summary>
        ''' TradeDate, PayDate, UnitFaceValue, qFundCode and TranPrice have no Try block in their
        ''' getters. A DBNull in any of them surfaces as a plain InvalidCastException, and a handler
        ''' that catches only StrongTypingException will not see it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.TradeDateColumn),Date)
            End Get
            Set
                ' Assigning a Date boxes it into the row. The indexer then converts it to the
                ' column's DataType if that type differs and throws ArgumentException when no
                ' conversion exists.
                Me(Me.tableFENNODEX_AIMS_CorpAction.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode is the only column of this row with a wrapped getter and an
        ''' IsqStockCodeNull/SetqStockCodeNull pair, so it is the one column here that callers can
        ''' test before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    ' Example: for a row whose qStockCode is DBNull, reading the property gives
                    ' this message with the original InvalidCastException as InnerException.
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'FENNODEX_AIMS_CorpAction' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.PayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converts the stored value to Decimal. Example: a stored 100.25 comes back as 100.25,
        ''' with no rounding through floating point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text as it is. An empty string is returned unchanged, but DBNull
        ''' throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranPrice is a Double, while UnitFaceValue is a Decimal. Any arithmetic between the two
        ''' needs an explicit conversion on one side.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.TranPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            ' True only for DBNull in qStockCode. The row's other columns cannot be tested through
            ' this class.
            Return Me.IsNull(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' Clears qStockCode. The row's other values are untouched, and the table's change
            ' events fire as for any write.
            Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstJointAcctRow
        Inherits DataRow
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.New must run before this cast because it attaches the row and sets Me.Table.
            ' A builder from a table other than SELDALIX_MstJointAcctDataTable makes the cast
            ' throw.
            Me.tableSELDALIX_MstJointAcct = CType(Me.Table,SELDALIX_MstJointAcctDataTable)
        End Sub
        
        ''' <summary>
        ''' joint_client_code, priority, created_by and created_at read without a Try block, so
        ''' DBNull in these columns throws InvalidCastException directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property joint_client_code() As String
            Get
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.joint_client_codeColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.joint_client_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapped getter for client_code. DBNull becomes StrongTypingException, so check
        ''' Isclient_codeNull first when the value may be empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property client_code() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'client_code' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped pattern for approve_right. The stored text is returned as it is, and DBNull
        ''' is reported as StrongTypingException naming this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property approve_right() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'approve_right' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property priority() As Integer
            Get
                ' Unboxes priority. Example: a stored 2 returns 2, while DBNull raises
                ' InvalidCastException from this line.
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.priorityColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.priorityColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_by() As String
            Get
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_byColumn),String)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.created_byColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' created_at is read as Date. Assigning a Date through the setter stores it through the
        ''' indexer with the usual type check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_atColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.created_atColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' created_ip, updated_by, updated_at and updated_ip all use the wrapped getter. Each has a
        ''' matching Is...Null test in this class, except that only updated_at lacks a Set...Null
        ''' sub.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_ipColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'created_ip' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.created_ipColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_by() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_byColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'updated_by' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.updated_byColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' updated_at is typed String here, so the getter returns whatever text is stored, and
        ''' callers must parse it themselves if they need a date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_at() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'updated_at' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.updated_atColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull in updated_ip becomes StrongTypingException. A value written through the setter
        ''' must fit the column's type and length rules.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property updated_ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'updated_ip' in table 'SELDALIX_MstJointAcct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.updated_ipColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            ' This reads the joint-account table's client_code column, not the client-product
            ' table's column of the same name.
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.client_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            ' Clearing client_code makes the wrapped client_code getter above throw
            ' StrongTypingException until a new string is assigned.
            Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isapprove_rightNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.approve_rightColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setapprove_rightNull()
            ' Stores DBNull in approve_right. Isapprove_rightNull then returns True.
            Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_ipNull() As Boolean
            ' Tests created_ip. Use it before reading the property to avoid the
            ' StrongTypingException.
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.created_ipColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcreated_ipNull()
            Me(Me.tableSELDALIX_MstJointAcct.created_ipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_byNull() As Boolean
            ' Tests updated_by, which a row may leave empty while created_by still carries a
            ' value, because the two columns are separate.
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.updated_byColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setupdated_byNull()
            ' Clears updated_by only. The created_* columns and the other updated_* columns keep
            ' their values.
            Me(Me.tableSELDALIX_MstJointAcct.updated_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isupdated_atNull() As Boolean
            ' Returns True when updated_at holds DBNull. In that case reading the updated_at
            ' property throws StrongTypingException.
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.updated_atColumn)
        End Function
        
    End Class
    
End Class
End Namespace
