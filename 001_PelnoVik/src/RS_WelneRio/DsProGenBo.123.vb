' Typed row classes nested in the DsProGenBo DataSet give named, typed properties over DataRow
' cells for four result tables. Each row class gets a Friend constructor taking a DataRowBuilder,
' which caches the owning table cast to its typed DataTable class; every accessor then reads or
' writes Me(column) through the column objects that cached table exposes. Getters cast the stored
' Object to the property type. Where a getter has a Try block, a failed cast of a DBNull cell is
' rethrown as a StrongTypingException, so callers test the matching IsXNull function first and use
' SetXNull to store DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
            Inherits DataRow
            
            ''' <summary>
            ''' Reads the cell as Double, so a stored 1.25 returns 1.25. A DBNull cell makes CType
            ''' raise InvalidCastException, which the Catch rethrows as StrongTypingException naming
            ''' both column and table, with the cast error kept as InnerException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PExRateClass() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn),Double)
                    Catch e As InvalidCastException
                        ' Every InvalidCastException from the cast gets this DBNull text, whatever
                        ' its cause; the original exception stays reachable through
                        ' InnerException.
                        Throw New StrongTypingException("The value for column 'PExRateClass' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Passing Nothing is not the same as SetPExRateClassNull: a Double can't be
                    ' Nothing, so Nothing arrives as 0.0 and the cell stores zero, not DBNull.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull on the column object returns True when the current value is DBNull;
            ''' testing it before a typed read keeps a null cell from turning into an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' Stores System.Convert.DBNull, the DBNull.Value singleton, because a value-type
            ''' property setter cannot carry DBNull itself.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Pairs with SetAmortAccreationNull: after that call this returns True until a real
            ''' value is written into the same column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn)
            End Function
            
            ''' <summary>
            ''' The cell becomes DBNull through the ordinary DataRow indexer, so the change goes
            ''' through the same column events and row versioning as any other assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the qAssetClass column only; other columns of the row are not affected by this
            ''' check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn)
            End Function
            
            ''' <summary>
            ''' Clears qAssetClass to DBNull; a later IsqAssetClassNull call on the same row returns
            ''' True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAssetClassNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only for DBNull in StockName; a stored string of any length, including a blank
            ''' one, counts as a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into StockName through the row indexer, so any column constraint that
            ''' forbids nulls raises its error here, not at read time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks StockCurrency through the table's column object rather than by name, so a
            ''' renamed column is still found as long as the table exposes it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn)
            End Function
            
            ''' <summary>
            ''' After this call StockCurrency holds DBNull and IsStockCurrencyNull reports True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Looks only at ExRateClass; PExRateClass has its own separate pair below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExRateClassNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn)
            End Function
            
            ''' <summary>
            ''' Sets ExRateClass to DBNull; PExRateClass keeps whatever value it had.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExRateClassNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the PExRateClass getter: when this returns True, reading that property
            ''' throws StrongTypingException instead of returning a number.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPExRateClassNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn)
            End Function
            
            ''' <summary>
            ''' For example, assign 0.5 to PExRateClass and then call this; the cell holds DBNull,
            ''' not 0.5, and the getter throws until a Double is assigned again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPExRateClassNull()
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Row type for pLorvoVexDailyTrialBalanceMstSelectByCashFlagMC; as shown it keeps only its
        ''' typed table reference, and its cells are reached through the inherited DataRow indexer.
        ''' </summary>
        Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the same object as Me.Table, typed so that column members can be reached
            ''' without a cast; set once in the constructor.
            ''' </summary>
            Private tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
            
            ''' <summary>
            ''' Friend, so only code in this assembly can call it; the DataRowBuilder ties the new
            ''' row to its DataTable inside MyBase.New.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Runs after MyBase.New because Me.Table is only available once the base
                ' constructor has attached the row; if that table is not this typed class, CType
                ' throws and the row is not created.
                Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable)
            End Sub
            
        End Class
        
        ''' <summary>
        ''' Typed access to four columns, qStockCode, EQTSource, PassFlag and Message; three of them
        ''' have null checks and null setters, while EQTSource has none.
        ''' </summary>
        Public Class sp_EodCurveCheckDCFRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once in the constructor and used by every
            ''' accessor to find its DataColumn.
            ''' </summary>
            Private tablesp_EodCurveCheckDCF As sp_EodCurveCheckDCFDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast can only succeed after the base constructor has set Me.Table; a row
                ' whose table is some other DataTable type fails here with InvalidCastException.
                Me.tablesp_EodCurveCheckDCF = CType(Me.Table,sp_EodCurveCheckDCFDataTable)
            End Sub
            
            ''' <summary>
            ''' Returns the stored string; a DBNull cell becomes StrongTypingException, so
            ''' IsqStockCodeNull is the way to detect a missing code before reading.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No Try block wraps this getter and there is no IsEQTSourceNull, so a cell that can't
            ''' be cast to Short passes its conversion error to the caller unwrapped, without the
            ''' column-and-table message the other properties give.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EQTSource() As Short
                Get
                    Return CType(Me(Me.tablesp_EodCurveCheckDCF.EQTSourceColumn),Short)
                End Get
                Set
                    Me(Me.tablesp_EodCurveCheckDCF.EQTSourceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer column read through CType, so a stored 1 returns 1. A DBNull cell becomes
            ''' StrongTypingException, so test IsPassFlagNull before branching on the flag's value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_EodCurveCheckDCF.PassFlagColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PassFlag' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodCurveCheckDCF.PassFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Text column; like qStockCode, a DBNull cell surfaces as StrongTypingException rather
            ''' than as Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Message() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_EodCurveCheckDCF.MessageColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Message' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodCurveCheckDCF.MessageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' True when qStockCode holds DBNull, the one case in which the qStockCode getter
            ''' throws instead of returning.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears qStockCode; pass this rather than a string when the code is to be absent.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets a caller tell a missing PassFlag apart from any stored Integer, including 0,
            ''' since the getter cannot return a value for DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodCurveCheckDCF.PassFlagColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in PassFlag; assigning Nothing through the Integer property would
            ''' store 0 instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                Me(Me.tablesp_EodCurveCheckDCF.PassFlagColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check before reading Message; when this is True the getter raises
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMessageNull() As Boolean
                Return Me.IsNull(Me.tablesp_EodCurveCheckDCF.MessageColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into Message, after which IsMessageNull returns True.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMessageNull()
                Me(Me.tablesp_EodCurveCheckDCF.MessageColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        Partial Public Class v_LorvoVexPositionTrnRow
            Inherits DataRow
            
            ''' <summary>
            ''' Caches the owning table as v_LorvoVexPositionTrnDataTable after the base constructor
            ''' attaches the row; every property below reaches its column through that reference.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablev_LorvoVexPositionTrn = CType(Me.Table,v_LorvoVexPositionTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' None of the getters in this class wrap the cast in a Try block, and no IsXNull
            ''' helper appears here, so each expects its cell to hold a value; a failed cast goes
            ''' straight to the caller as raised by CType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the stored text as it is; nothing trims or validates it on read or write.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as qTrnCode: a plain cast on read and a write through the row indexer,
            ''' which applies the column's own type and constraint checks.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String cell; a value assigned here is checked only by the column definition held in
            ''' the table, not by this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes SettleGroup through the cached table's column object, so no lookup
            ''' by column name is done at run time.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column read by CType; a DBNull cell is not converted to Nothing but fails in
            ''' the cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short property: a caller compiled with Option Strict Off can pass an Integer, which
            ''' is narrowed at the call, so 40000 raises OverflowException there while 3 is stored
            ''' as 3.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qTranMethodColumn),Short)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain string accessor; the setter writes whatever reference it gets into the row
            ''' indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column read without a null guard; DBNull in qCDSAcc makes the getter fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the stored Date with its time part, so a value saved at 14:30 reads back
            ''' with 14:30, not midnight.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date cell read by CType; compare by Date rather than by text if time parts can
            ''' differ between rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Date handling as ValueDate: the full stored DateTime comes back and DBNull
            ''' makes the cast fail.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The Date setter takes a Date value, so a caller cannot clear MaturityDate through
            ''' this property; Nothing arrives as Date.MinValue and is stored as that date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date column with no null guard; reading it on a row whose AccDate is DBNull raises
            ''' the cast error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column; the value goes unchanged through the row indexer in both directions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written like the other string columns; no conversion beyond the cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double, so values are binary floating point: a stored 0.1 comes back as the nearest
            ''' Double, not an exact decimal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column read by CType; assigning Nothing stores 0.0, not DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.fTranRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column; the setter does no format or length check of its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain string property over PaymentEntity; DBNull is not handled in the getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.PaymentEntityColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same column name as qStockCode on sp_EodCurveCheckDCFRow, but this getter has no Try
            ''' block, so DBNull here fails with the raw cast error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor; the stored text is returned as it is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.ContractNoteColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column; results of arithmetic with it carry floating-point rounding, for
            ''' example 0.1 + 0.2 gives 0.30000000000000004.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.ExchgRateSFColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.ExchgRateSFColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column read by a plain cast; assigning Nothing writes 0.0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranYTM() As Double
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.TranYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-ten digits exactly, so 100.10 stored here reads back as 100.10
            ''' with no rounding, unlike the Double columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.UnitFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column; assigning Nothing stores 0, not DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummFV() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CummFVColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.CummFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal read through CType; DBNull fails in the cast and is not mapped to zero.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CostSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.CostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same Decimal pattern as CostSC, backed by the CostFC column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CostFCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column written through the row indexer, so the column's type check applies
            ''' on assignment.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CummCost() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.CummCostColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.CummCostColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Exact Decimal value of SCGrossProceed, returned without rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCGrossProceed() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.SCGrossProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.SCGrossProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal accessor; adding this to other Decimal columns keeps exact base-ten results,
            ''' e.g. 0.10 + 0.20 gives 0.30.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.SCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed as String, unlike the Decimal SCNetProceed, so the getter returns the stored
            ''' text with no numeric conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccSCNetProceed() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccSCNetProceedColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.AccSCNetProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column read by a plain cast; a DBNull cell fails in CType.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranProceed() As Decimal
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.TranProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for AccProceed, typed as text while TranProceed is Decimal; the
            ''' value passes through the row indexer unchanged.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccProceed() As String
                Get
                    Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccProceedColumn),String)
                End Get
                Set
                    Me(Me.tablev_LorvoVexPositionTrn.AccProceedColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
