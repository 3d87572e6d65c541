' Defines typed DataRow classes nested in the dsCALSAVOAccounting DataSet, each giving named,
' typed properties over the columns of one DataTable. Each row's Friend constructor receives a
' DataRowBuilder from its table, casts Me.Table to the matching typed table and keeps it in a
' field. Every accessor reads its column object from that cached table and goes through the base
' DataRow indexer, so values, row versions and change tracking stay inside DataRow. Two accessor
' styles appear. Plain getters let a DBNull cell fail with InvalidCastException, while guarded
' getters rethrow it as StrongTypingException and come paired with IsXNull and SetXNull helpers.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_CALSAVOCash
    
    Partial Public Class dsCALSAVOAccounting
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOSettlementCodeCalsavoRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' The DataRowBuilder is handed out by the owning DataTable when it creates a row, and
            ''' passing it to MyBase.New ties the row to that table, which is why Me.Table is
            ''' already set when the cast below runs. DebuggerNonUserCode makes the debugger step
            ''' over this constructor and each accessor under Just My Code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' This cast throws InvalidCastException unless the row belongs to an
                ' aaDORDAVIOSettlementCodeCalsavoDataTable. The constructor is Friend, so rows come only
                ' from that table's row builder, never from outside code. Every property below
                ' finds its column through this cached field, so no accessor repeats the cast.
                Me.tableaaDORDAVIOSettlementCodeCalsavo = CType(Me.Table,aaDORDAVIOSettlementCodeCalsavoDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads and writes the qSettleCode cell through the base indexer, which uses the
            ''' default row version, so reading a row in Deleted state throws
            ''' DeletedRowInaccessibleException. The getter has no DBNull guard, so a null cell
            ''' makes CType throw InvalidCastException straight to the caller, unlike the guarded
            ''' getters in sp_GetGLItemCodeRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSettleCode() As String
                Get
                    ' With Option Strict Off, CType from Object goes through the Visual Basic
                    ' runtime conversion rather than a bare unbox; that conversion rejects DBNull
                    ' with InvalidCastException.
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleCodeColumn),String)
                End Get
                Set
                    ' The DataRow indexer checks the value against the column, raises
                    ' ColumnChanging and ColumnChanged, and turns an Unchanged row into Modified,
                    ' while an Added row stays Added.
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSettleType() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.qSettleTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same unguarded pattern as qSettleCode and qSettleType; all String columns in this
            ''' row fail the same way when the cell is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BrokerageBasis() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.BrokerageBasisColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.BrokerageBasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Maximum, MaximumLS, Minimum and MinimumLS are Double columns read without a guard,
            ''' so a DBNull limit does not come back as 0 but throws InvalidCastException; test with
            ''' the base DataRow.IsNull first if the column can be null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Maximum() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumColumn),Double)
                End Get
                Set
                    ' The Double parameter cannot carry DBNull, so clearing this cell has to go
                    ' through the base indexer with DBNull.Value rather than through this
                    ' property.
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaximumLS() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumLSColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MaximumLSColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Minimum() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MinimumLS() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumLSColumn),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.MinimumLSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Fix1, Amt1 and Rate1 through Fix4, Amt4 and Rate4 form four parallel triples of
            ''' Double columns whose accessors differ only in the column they index, so any change
            ''' to how one triple is read or written has to be repeated for the other three.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Fix1() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix1Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amt1() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt1Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt1Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate1() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate1Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Second triple of the Fix, Amt and Rate group; reads and writes behave exactly as for
            ''' Fix1.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Fix2() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix2Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amt2() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt2Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate2() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate2Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Third triple; like the others, a DBNull cell in any of its three columns throws on
            ''' read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Fix3() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix3Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amt3() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt3Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate3() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate3Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Fourth and last triple of the group.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Fix4() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix4Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Fix4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Amt4() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt4Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Amt4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rate4() As Double
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate4Column),Double)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.Rate4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date maps to System.DateTime. A DBNull cell throws on read and the setter can only
            ''' store a real DateTime, so an empty date cannot be passed through this property in
            ''' either direction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last column of this row; callers who need a null test for it, or for any other
            ''' column here, use the base DataRow.IsNull overloads with the column object or name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIOSettlementCodeCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetGLItemCodeRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table the row belongs to, set once in the constructor; accessors use it to
            ''' reach column objects directly instead of looking columns up by name.
            ''' </summary>
            Private tablesp_GetGLItemCode As sp_GetGLItemCodeDataTable
            
            ''' <summary>
            ''' Called when sp_GetGLItemCodeDataTable builds a row; the cast below fails with
            ''' InvalidCastException for any other table type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_GetGLItemCode = CType(Me.Table,sp_GetGLItemCodeDataTable)
            End Sub
            
            ''' <summary>
            ''' Guarded accessor: reading a DBNull cell raises StrongTypingException naming the
            ''' column and table, with the InvalidCastException kept as InnerException. For example,
            ''' after SetqGLCodeNull, IsqGLCodeNull returns True and reading qGLCode throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qGLCode() As String
                Get
                    ' Only InvalidCastException is translated; DeletedRowInaccessibleException for
                    ' a deleted row, or any other failure, propagates unchanged.
                    Try 
                        Return CType(Me(Me.tablesp_GetGLItemCode.qGLCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qGLCode' in table 'sp_GetGLItemCode' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the given String in the cell; to store DBNull explicitly, use
                    ' SetqGLCodeNull instead of this setter.
                    Me(Me.tablesp_GetGLItemCode.qGLCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when the cell holds DBNull in the default row version; call this before the
            ''' qGLCode getter to avoid the exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqGLCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetGLItemCode.qGLCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqGLCodeNull()
                ' Convert.DBNull is the same object as DBNull.Value. The write is rejected with
                ' NoNullAllowedException when the column's AllowDBNull is False, at EndEdit if the
                ' row is being edited.
                Me(Me.tablesp_GetGLItemCode.qGLCodeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spCreateFeeAccrualJournalPMEOMRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table for this row; this class defines no typed column accessors, so
            ''' its values are reached through the base DataRow indexer by column name or index.
            ''' </summary>
            Private tablespCreateFeeAccrualJournalPMEOM As spCreateFeeAccrualJournalPMEOMDataTable
            
            ''' <summary>
            ''' The cast below requires the row to come from an
            ''' spCreateFeeAccrualJournalPMEOMDataTable, otherwise it throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablespCreateFeeAccrualJournalPMEOM = CType(Me.Table,spCreateFeeAccrualJournalPMEOMDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spCreateFeeAccrualPMEOMPmtJournalRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table cached for the MinRollDate accessors below.
            ''' </summary>
            Private tablespCreateFeeAccrualPMEOMPmtJournal As spCreateFeeAccrualPMEOMPmtJournalDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tablespCreateFeeAccrualPMEOMPmtJournal = CType(Me.Table,spCreateFeeAccrualPMEOMPmtJournalDataTable)
            End Sub
            
            ''' <summary>
            ''' Guarded Date accessor: a DBNull cell surfaces as StrongTypingException rather than
            ''' as a default DateTime such as DateTime.MinValue, so callers check IsMinRollDateNull
            ''' before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MinRollDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' The & joins two literal halves into one message; the split falls
                        ' mid-word, so the joined text reads as a single sentence.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MinRollDate' in table 'spCreateFeeAccrualPMEOMPmtJournal' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when the cell is DBNull. For example, a row made with NewRow whose
            ''' column has no default value reports True until MinRollDate is assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMinRollDateNull() As Boolean
                Return Me.IsNull(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMinRollDateNull()
                ' Stores DBNull so that IsMinRollDateNull returns True afterwards; reading
                ' MinRollDate then throws until a Date is assigned again.
                Me(Me.tablespCreateFeeAccrualPMEOMPmtJournal.MinRollDateColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateRow
            Inherits Global.System.Data.DataRow
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' This cast throws unless the row's table is a
                ' pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable. Rows are built only
                ' through that table's row builder.
                Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate = CType(Me.Table,pvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDateDataTable)
            End Sub
            
            ''' <summary>
            ''' EOMDate and qFundCode are read unguarded, so a DBNull in either throws
            ''' InvalidCastException directly, and reading them requires a value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EOMDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.EOMDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.EOMDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundCurrency is a plain String column read without a guard, like qFundCode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.FundCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.FundCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Rates in this row are Double while fee amounts, taxes and PerfFeeTotalProfit are
            ''' Decimal. With Option Strict Off, MngFee * MngFeeRate compiles and yields Double, so
            ''' the product loses Decimal's exact base-10 digits unless converted back with CDec.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFeeRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-10 amounts exact: 0.1 plus 0.2 held as Decimal equals 0.3, which
            ''' Double arithmetic does not give.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFee() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Each fee kind (Mng, Trustee, Perf) has an amount, a rate, a pay date, a pay flag and
            ''' a tax column. Only the flags are guarded against DBNull, so pay dates must hold a
            ''' Date whenever they are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFeePayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TrusteeFee follows the same Decimal, unguarded pattern as MngFee.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFee() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeeRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeePayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PerfFee is the performance counterpart of MngFee and TrusteeFee, with identical read
            ''' and write behaviour.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFee() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFeeRate() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeRateColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFeePayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal like the fee amounts. Nothing in this row computes it from PerfFee or
            ''' PerfFeeRate, so each column is set independently.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFeeTotalProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTotalProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTotalProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The three PayFlag properties are the only guarded getters in this row, and a DBNull
            ''' flag becomes StrongTypingException. MngFeePayFlag can be tested first with
            ''' IsMngFeePayFlagNull, while TrusteeFeePayFlag and PerfFeePayFlag are tested with the
            ''' base DataRow.IsNull and their column objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFeePayFlag() As String
                Get
                    ' InvalidCastException here can only come from the conversion, since the
                    ' column object itself comes from the cached table.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MngFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFun"& _ 
                                "dGrpNDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeePayFlag() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TrusteeFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectB"& _ 
                                "yFundGrpNDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeePayFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFeePayFlag() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PerfFeePayFlag' in table 'pvLorvoVexFeeAccrualEOMHstSelectByFun"& _ 
                                "dGrpNDate' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeePayFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tax amounts are separate stored Decimal columns, not derived from MngFee or
            ''' MngFeeRate here, so assigning MngFee leaves MngFeeTax unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MngFeeTax() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeeTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Trustee tax counterpart of MngFeeTax; unguarded, so DBNull throws
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrusteeFeeTax() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.TrusteeFeeTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Performance tax counterpart; same Decimal, unguarded behaviour as the other two tax
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PerfFeeTax() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTaxColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.PerfFeeTaxColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Checks the default row version. For a row in Deleted state that version is
            ''' unavailable, so the call throws instead of returning False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMngFeePayFlagNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMngFeePayFlagNull()
                ' Assigning DBNull through the indexer raises the same column-change events and
                ' turns an Unchanged row into Modified, just as a normal value does. After this,
                ' reading MngFeePayFlag throws until a String is written.
                Me(Me.tablepvLorvoVexFeeAccrualEOMHstSelectByFundGrpNDate.MngFeePayFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
