' Typed wrappers over ADO.NET DataRow for three tables: each property reads or writes one column
' through the row indexer, using a column object held by the row's typed table. The IsXxxNull
' methods test a column for DBNull, and the SetXxxNull methods store DBNull in it. Getters for
' columns that may hold DBNull catch the InvalidCastException from CType and rethrow it as
' StrongTypingException, so callers are expected to call the matching IsXxxNull first. Getters
' without that wrapper let InvalidCastException reach the caller unchanged. The constructors shown
' keep the owning table, cast to its typed class, so column access needs no name lookup. With
' Option Strict Off, CType follows Visual Basic's runtime conversion rules rather than plain
' unboxing.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_OmgeoAdapter
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class SELDALIX_MstClntPrd2Row
        Inherits DataRow
        
        ''' <summary>
        ''' Reads auto_deduct as Integer through the column object cached on the typed table.
        ''' Example: a stored 1 returns 1. A stored DBNull makes CType raise InvalidCastException,
        ''' which is caught and rethrown as StrongTypingException, so check Isauto_deductNull before
        ''' reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property auto_deduct() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn),Integer)
                Catch e As InvalidCastException
                    ' The message always blames DBNull, whatever made the cast fail, but the
                    ' original InvalidCastException is passed as the inner exception and still
                    ' shows the real cause.
                    Throw New StrongTypingException("The value for column 'auto_deduct' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so the table's ColumnChanging and
                ' ColumnChanged events fire, and outside an edit an Unchanged row becomes
                ' Modified. An Integer value cannot carry DBNull, which is why Setauto_deductNull
                ' exists.
                Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' date_close is exposed as String, so callers get the stored text and must parse it
        ''' themselves if they need a date. Only DBNull reaches the Catch.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_close() As String
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'date_close' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' isBond returns the stored number unchanged as Integer. No mapping to Boolean happens
        ''' here, so callers decide which values count as set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property isBond() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'isBond' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property isStructured() As Integer
            Get
                Try 
                    ' Under Option Strict Off, CType converts other numeric types to Integer by VB
                    ' rules. A value outside Integer range raises OverflowException, which this
                    ' Catch does not intercept and which therefore reaches the caller as is.
                    Return CType(Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'isStructured' in table 'SELDALIX_MstClntPrd2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only DBNull reaches the Catch, because VB cannot convert DBNull to String. Any stored
        ''' text, including whitespace, is returned exactly as held, so Iscustody_noNull is the way
        ''' to tell "no value" apart from text.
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
                Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses DataRow.IsNull, which looks at the row's default version. On a deleted row that
        ''' version cannot be read, and DataRow raises DeletedRowInaccessibleException instead of
        ''' returning a result.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isacct_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.acct_noColumn)
        End Function
        
        ''' <summary>
        ''' System.Convert.DBNull is the same object as DBNull.Value. Writing it through the indexer
        ''' fires the same column-change events as any other assignment. If the column disallows
        ''' nulls, DataRow raises NoNullAllowedException, either at once or on EndEdit when inside
        ''' an edit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setacct_noNull()
            Me(Me.tableSELDALIX_MstClntPrd2.acct_noColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with Setprod_codeNull: after that call this returns True until a non-null value is
        ''' assigned to prod_code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isprod_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setprod_codeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.prod_codeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests client_code of the SELDALIX_MstClntPrd2 table only. SELDALIX_MstJointAcctRow has a
        ''' method of the same name that works on its own table's column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.client_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.client_codeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Use this test before reading branch through the row. It reports DBNull only, not any
        ''' particular stored text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbranchNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.branchColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbranchNull()
            Me(Me.tableSELDALIX_MstClntPrd2.branchColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' BFECode and BFESubCode are separate columns with separate null tests. A DBNull in one
        ''' says nothing about the other, so code reading both should check both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFECodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFECodeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.BFECodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same check as IsBFECodeNull, applied to the BFESubCode column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFESubCodeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFESubCodeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.BFESubCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' While an edit opened by BeginEdit is pending, IsNull checks the proposed value of
        ''' date_open rather than the last accepted one. Until EndEdit or CancelEdit, this result
        ''' can therefore differ from what was loaded.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_openNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.date_openColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_openNull()
            Me(Me.tableSELDALIX_MstClntPrd2.date_openColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when wrap_code holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iswrap_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setwrap_codeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.wrap_codeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests e_bank alone. A row may hold e_bank with a DBNull e_bank_acc, or the reverse,
        ''' because each column is nulled and tested independently.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ise_bankNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.e_bankColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Sete_bankNull()
            Me(Me.tableSELDALIX_MstClntPrd2.e_bankColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checked separately from e_bank, as above.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Ise_bank_accNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Sete_bank_accNull()
            Me(Me.tableSELDALIX_MstClntPrd2.e_bank_accColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the OP_ip column. It follows the same default-version rule as the other
        ''' IsXxxNull methods here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOP_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOP_ipNull()
            Me(Me.tableSELDALIX_MstClntPrd2.OP_ipColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests client_name. A False result only means some value is stored, not that client_code
        ''' on the same row is filled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_nameNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.client_nameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_nameNull()
            Me(Me.tableSELDALIX_MstClntPrd2.client_nameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when currency holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscurrencyNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.currencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcurrencyNull()
            Me(Me.tableSELDALIX_MstClntPrd2.currencyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before reading auto_deduct. True means that getter would throw
        ''' StrongTypingException rather than return a number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isauto_deductNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn)
        End Function
        
        ''' <summary>
        ''' This is the only member shown that can put DBNull into auto_deduct, since the Integer
        ''' setter cannot express it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setauto_deductNull()
            Me(Me.tableSELDALIX_MstClntPrd2.auto_deductColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the date_close getter. True means reading date_close would raise
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_closeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.date_closeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_closeNull()
            Me(Me.tableSELDALIX_MstClntPrd2.date_closeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the isBond getter. A stored 0 is not null and returns False here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsisBondNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.isBondColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetisBondNull()
            Me(Me.tableSELDALIX_MstClntPrd2.isBondColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same guard for isStructured. Only DBNull makes it True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsisStructuredNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetisStructuredNull()
            Me(Me.tableSELDALIX_MstClntPrd2.isStructuredColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the custody_no getter against its StrongTypingException path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscustody_noNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstClntPrd2.custody_noColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in custody_no. After this call, Iscustody_noNull returns True and the
        ''' getter throws until a String is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcustody_noNull()
            Me(Me.tableSELDALIX_MstClntPrd2.custody_noColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FENNODEX_AIMS_CorpActionRow
        Inherits DataRow
        
        ''' <summary>
        ''' The owning table, cast to its typed class and set once in the constructor. Every
        ''' accessor uses its column fields, so the row and this field always refer to the same
        ''' table.
        ''' </summary>
        Private tableFENNODEX_AIMS_CorpAction As FENNODEX_AIMS_CorpActionDataTable
        
        ''' <summary>
        ''' DataTable supplies the DataRowBuilder when it creates a row, so rows come from the table
        ''' rather than from direct construction. MyBase.New must run first, because Me.Table is
        ''' only filled in by the base constructor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Casting once here lets every accessor below use typed column fields instead of
            ' looking up columns by name. It fails with InvalidCastException if the owning table
            ' is of another type.
            Me.tableFENNODEX_AIMS_CorpAction = CType(Me.Table,FENNODEX_AIMS_CorpActionDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try/Catch here: a DBNull TradeDate surfaces as a plain InvalidCastException. This
        ''' class offers no null test for TradeDate, so callers depend on the column always holding
        ''' a date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.TradeDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' qStockCode is the only column of this row read inside Try/Catch, and it is the
                ' only one with IsqStockCodeNull and SetqStockCodeNull to match.
                Try 
                    Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn),String)
                Catch e As InvalidCastException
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
                ' Read without a guard, like TradeDate: a DBNull PayDate raises
                ' InvalidCastException straight from CType.
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.PayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is Decimal while TranPrice is Double. Mixing them in arithmetic gives a
        ''' Double in VB, which loses Decimal's exact scale. Example: 100.10 times 0.5 is computed
        ''' in binary floating point, and the result is only approximately 50.05.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' String read without a null guard, unlike qStockCode. DBNull here raises
                ' InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPrice() As Double
            Get
                ' Double under VB conversion: a stored Decimal or other numeric value is widened
                ' or converted, and DBNull again ends in InvalidCastException.
                Return CType(Me(Me.tableFENNODEX_AIMS_CorpAction.TranPriceColumn),Double)
            End Get
            Set
                Me(Me.tableFENNODEX_AIMS_CorpAction.TranPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guards the qStockCode getter. True means reading it would throw StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into qStockCode, which is the column this row treats as optional.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            Me(Me.tableFENNODEX_AIMS_CorpAction.qStockCodeColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SELDALIX_MstJointAcctRow
        Inherits DataRow
        
        ''' <summary>
        ''' The table builds rows with a DataRowBuilder. Because the constructor is Friend, code
        ''' outside this assembly cannot create a row directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Fails with InvalidCastException if the row does not belong to an
            ' SELDALIX_MstJointAcctDataTable.
            Me.tableSELDALIX_MstJointAcct = CType(Me.Table,SELDALIX_MstJointAcctDataTable)
        End Sub
        
        ''' <summary>
        ''' joint_client_code has no Try/Catch and no null test in this class, so a DBNull value
        ''' raises InvalidCastException from CType.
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
        ''' Guarded read: check Isclient_codeNull first, or a DBNull becomes StrongTypingException.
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
        ''' approve_right is returned as stored text. Any meaning of its values is left to callers,
        ''' and only DBNull triggers the Catch.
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
        
        ''' <summary>
        ''' Integer read without a guard: DBNull gives InvalidCastException, and under VB conversion
        ''' a stored value beyond Integer range gives OverflowException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property priority() As Integer
            Get
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.priorityColumn),Integer)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.priorityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' created_by and created_at below are read without guards, so both columns are expected to
        ''' hold values on every row.
        ''' </summary>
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property created_at() As Date
            Get
                ' Returns a Date, unlike updated_at, which this row exposes as String.
                Return CType(Me(Me.tableSELDALIX_MstJointAcct.created_atColumn),Date)
            End Get
            Set
                Me(Me.tableSELDALIX_MstJointAcct.created_atColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read: Iscreated_ipNull reports the DBNull case that would otherwise throw
        ''' StrongTypingException.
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
        
        ''' <summary>
        ''' The updated_by, updated_at and updated_ip getters all follow the guarded pattern: DBNull
        ''' becomes StrongTypingException with the cast error as inner exception.
        ''' </summary>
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
        ''' Exposed as String, so callers get whatever text is stored and must parse it themselves
        ''' if they need a Date.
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
        
        ''' <summary>
        ''' Tests client_code of SELDALIX_MstJointAcct, the same column the client_code property
        ''' above reads.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isclient_codeNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.client_codeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setclient_codeNull()
            Me(Me.tableSELDALIX_MstJointAcct.client_codeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards approve_right: True means its getter would raise StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isapprove_rightNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.approve_rightColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in approve_right through the indexer. This fires column-change events and,
        ''' outside an edit, marks an Unchanged row Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setapprove_rightNull()
            Me(Me.tableSELDALIX_MstJointAcct.approve_rightColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards created_ip. True means the created_ip getter would throw StrongTypingException
        ''' instead of returning text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscreated_ipNull() As Boolean
            Return Me.IsNull(Me.tableSELDALIX_MstJointAcct.created_ipColumn)
        End Function
        
    End Class
    
End Class
End Namespace
