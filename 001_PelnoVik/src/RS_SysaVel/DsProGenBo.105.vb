' Defines typed rows for a DataSet subclass, giving named, typed access to one row's columns. Each
' accessor reads or writes the row by a DataColumn object held on the row's typed table. The
' constructor caches that table by casting Me.Table once the base DataRow exists. Getters convert
' the stored Object to the property type: some catch the InvalidCastException that a DBNull cell
' raises and rethrow it as StrongTypingException naming the column, while others let it escape.
' Paired IsXNull and SetXNull methods test for and write DBNull, so a caller checks IsXNull before
' reading a cell that may be empty. Option Strict Off allows implicit narrowing and late binding
' throughout, and Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
        Inherits DataRow
        
        ''' <summary>
        ''' PExRateClass reads and writes the PExRateClass cell as a Double, and the
        ''' DebuggerNonUserCode attribute makes the debugger step over it. A cell holding 1.25 reads
        ''' back as 1.25, but a DBNull cell makes the getter throw, so callers test
        ''' IsPExRateClassNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PExRateClass() As Double
            Get
                ' The Try exists only to turn the cast failure on a DBNull cell into a
                ' StrongTypingException that names the column and table, instead of a bare cast
                ' error.
                Try 
                    ' CType unboxes the cell to Double, and indexing by the column object rather
                    ' than by its name avoids a lookup on every read.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn),Double)
                Catch e As InvalidCastException
                    ' The message string is split with & _ but reads as one unbroken table name,
                    ' and the caught InvalidCastException is passed along as the inner exception.
                    Throw New StrongTypingException("The value for column 'PExRateClass' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassM"& _ 
                            "CDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer stores the value under the column's DataType. For a
                ' row already in its table, it raises the column-change events and moves an
                ' Unchanged row to Modified.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when the AccruedInterest cell holds DBNull, which lets a caller skip
        ''' converting an empty cell to a number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            ' IsNull tests for DBNull only, so a cell holding 0 gives False and an empty cell
            ' gives True.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' Clears AccruedInterest, after which IsAccruedInterestNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            ' Convert.DBNull is the same value as DBNull.Value. A column whose AllowDBNull is
            ' False rejects it with NoNullAllowedException.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the AmortAccreation cell is DBNull, distinguishing an empty cell from
        ''' one holding zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            ' Only DBNull makes this True; any stored number, including 0, returns False.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn)
        End Function
        
        ''' <summary>
        ''' Empties the AmortAccreation cell so that IsAmortAccreationNull reports True afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            ' Storing DBNull follows the same rules as any other write, including the
            ' column-change events and the row state change.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests whether qAssetClass is DBNull before a caller converts the cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            ' The test uses the column object from the cached typed table, so it always refers to
            ' this row's own table.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn)
        End Function
        
        ''' <summary>
        ''' Sets qAssetClass to DBNull, which IsqAssetClassNull then reports as True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            ' A write to a detached row changes only the row's own storage until the row is added
            ' to its table.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether StockName holds DBNull. An empty string is a value, so it gives False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            ' IsNull checks this row's current version of the cell.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockName to DBNull rather than to an empty string, so IsStockNameNull returns
        ''' True afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' The column must allow nulls, or the write is rejected with NoNullAllowedException.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether StockCurrency holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            ' Returns False for any stored text, including an empty string.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Sets StockCurrency to DBNull so that IsStockCurrencyNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            ' Uses the same DBNull value as the other SetXNull methods, so every IsXNull check in
            ' this row treats it alike.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether ExRateClass holds DBNull, which is distinct from the PExRateClass column
        ''' tested further down.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExRateClassNull() As Boolean
            ' A stored rate of 0 gives False, and only an empty cell gives True.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn)
        End Function
        
        ''' <summary>
        ''' Clears ExRateClass to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExRateClassNull()
            ' This leaves PExRateClass untouched, because each SetXNull method writes exactly one
            ' column.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards the PExRateClass getter above. When this returns True, reading the property
        ''' throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPExRateClassNull() As Boolean
            ' Checks the same column object that the PExRateClass getter and setter use, so the
            ' guard and the read always agree.
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsPExRateClassNull returns True and the PExRateClass getter throws
        ''' until a Double is written back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPExRateClassNull()
            ' Writing a number afterwards, for example 1.25, makes IsPExRateClassNull False again.
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the typed table that owns this row, cast once in the constructor so that later
        ''' accessors need no cast.
        ''' </summary>
        Private tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
        
        ''' <summary>
        ''' The constructor is Friend because rows are built by their table, for example through
        ''' NewRow, which supplies the DataRowBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first because it sets Me.Table, which the next line
            ' reads.
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the row's table is not a
            ' pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable, so only that table type
            ' can build this row.
            Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodCurveCheckDCFRow
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the typed table that owns this row, so accessors can reach its column objects
        ''' without casting.
        ''' </summary>
        Private tablesp_EodCurveCheckDCF As sp_EodCurveCheckDCFDataTable
        
        ''' <summary>
        ''' Built only by its table through a DataRowBuilder. The typed column accessors below
        ''' depend on the cast done here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Runs first so that Me.Table is set before the cast.
            MyBase.New(rb)
            ' The cast raises InvalidCastException if the owning table is not an
            ' sp_EodCurveCheckDCFDataTable.
            Me.tablesp_EodCurveCheckDCF = CType(Me.Table,sp_EodCurveCheckDCFDataTable)
        End Sub
        
        ''' <summary>
        ''' qStockCode gives the cell as a String, and a DBNull cell makes the getter throw
        ''' StrongTypingException rather than return Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    ' Converting DBNull to String in Visual Basic raises InvalidCastException,
                    ' which is the failure the Catch below relies on.
                    Return CType(Me(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    ' The message names the column and table, which a bare cast error would not
                    ' do.
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the text under the column's DataType.
                Me(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EQTSource has no Try, so a DBNull cell surfaces as a plain InvalidCastException instead
        ''' of a StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                ' Short is Int16, with a range of -32768 to 32767. A cell holding 3 reads back as
                ' 3.
                Return CType(Me(Me.tablesp_EodCurveCheckDCF.EQTSourceColumn),Short)
            End Get
            Set
                ' The setter accepts only a Short, so callers pass values within the Int16 range.
                Me(Me.tablesp_EodCurveCheckDCF.EQTSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PassFlag reads the cell as an Integer and throws StrongTypingException when the cell is
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    ' A stored 1 returns 1 and a stored 0 returns 0. Only DBNull takes the Catch
                    ' path.
                    Return CType(Me(Me.tablesp_EodCurveCheckDCF.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the Integer into the PassFlag cell.
                Me(Me.tablesp_EodCurveCheckDCF.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Message reads the cell as text and throws StrongTypingException when the cell is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    ' An empty string is a stored value and is returned as it is. Only DBNull
                    ' fails.
                    Return CType(Me(Me.tablesp_EodCurveCheckDCF.MessageColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Message' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing text replaces any DBNull in the Message cell, after which IsMessageNull
                ' returns False.
                Me(Me.tablesp_EodCurveCheckDCF.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests qStockCode for DBNull, which lets the caller avoid the exception the getter throws
        ''' on an empty cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            ' Uses the same column object as the qStockCode property, so this check always matches
            ' the cell the getter reads.
            Return Me.IsNull(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn)
        End Function
        
        ''' <summary>
        ''' Sets qStockCode to DBNull, after which the getter throws until text is written back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' Rejected with NoNullAllowedException if the column disallows nulls.
            Me(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests PassFlag for DBNull. A stored 0 gives False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            ' A True result means reading PassFlag would throw StrongTypingException.
            Return Me.IsNull(Me.tablesp_EodCurveCheckDCF.PassFlagColumn)
        End Function
        
        ''' <summary>
        ''' Empties PassFlag so that IsPassFlagNull returns True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            ' Writes the same DBNull value that IsPassFlagNull tests for.
            Me(Me.tablesp_EodCurveCheckDCF.PassFlagColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests Message for DBNull before a caller reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            ' Only DBNull gives True, so an empty string gives False.
            Return Me.IsNull(Me.tablesp_EodCurveCheckDCF.MessageColumn)
        End Function
        
        ''' <summary>
        ''' Clears Message to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            ' Once this runs, the Message getter throws StrongTypingException until new text is
            ' stored.
            Me(Me.tablesp_EodCurveCheckDCF.MessageColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class v_LorvoVexPositionTrnRow
        Inherits DataRow
        
        ''' <summary>
        ''' Built by the owning table through a DataRowBuilder, like the other rows in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run before the cast because it is what assigns Me.Table.
            MyBase.New(rb)
            ' Caches the typed table whose column objects every accessor below indexes by. A
            ' different table type makes this cast throw InvalidCastException.
            Me.tablev_LorvoVexPositionTrn = CType(Me.Table,v_LorvoVexPositionTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' Every getter in this row converts the cell directly with no Try, so a DBNull cell raises
        ''' InvalidCastException without naming the column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                ' A stored value comes back as the same string, with no trimming or other change.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                ' Reads qTrnCode as text, so a DBNull cell fails here.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' Reads qProductType through its column object.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                ' SettleID is read as a String.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.SettleIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                ' SettleGroup is read as a String.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.SettleGroupColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                ' MasterBuyID is read as a String.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.MasterBuyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qTranMethod is an Int16, so a cell holding 2 returns 2 and DBNull fails the conversion.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Reads qFundCode as text.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                ' Reads qCDSAcc as text.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qCDSAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is System.DateTime. The full stored value, including any time part, is returned
        ''' unchanged.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                ' ValueDate is read the same way as TradeDate, as a DateTime with no rounding to
                ' the day.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                ' Reads PayDate as a DateTime.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.PayDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' Reads MaturityDate as a DateTime.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                ' Reads AccDate as a DateTime.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                ' Reads qAssetAccType as text.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.qAssetAccTypeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' Reads qCPCode as text.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TranPrice is a binary Double, so a decimal price such as 0.1 is held only approximately.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fTranRefPrice() As Double
            Get
                ' Reads fTranRefPrice as a Double, like TranPrice.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.fTranRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.fTranRefPriceColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                ' Reads SettCurrency as text.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PaymentEntity() As String
            Get
                ' Reads PaymentEntity as text.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.PaymentEntityColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.PaymentEntityColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Reads qStockCode as a String for this row's table.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContractNote() As String
            Get
                ' Reads ContractNote as text.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ContractNoteColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.ContractNoteColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                ' Reads ExchgRateSF as a Double.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranYTM() As Double
            Get
                ' Reads TranYTM as a Double.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranYTMColumn),Double)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TranYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is a Decimal, which keeps base-10 amounts such as 100.05 exact.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummFV() As Decimal
            Get
                ' CummFV is read as a Decimal.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CummFVColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CummFVColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' CostSC and CostFC are separate Decimal cells, and neither is derived from the
                ' other in this row.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                ' Reads CostFC as a Decimal.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummCost() As Decimal
            Get
                ' Reads CummCost as a Decimal.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.CummCostColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.CummCostColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCGrossProceed() As Decimal
            Get
                ' Reads SCGrossProceed as a Decimal.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.SCGrossProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.SCGrossProceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCNetProceed() As Decimal
            Get
                ' Reads SCNetProceed as a Decimal.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.SCNetProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.SCNetProceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccSCNetProceed() As String
            Get
                ' AccSCNetProceed is typed as String, unlike the Decimal SCNetProceed, so any
                ' numeric use needs explicit parsing.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccSCNetProceedColumn),String)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.AccSCNetProceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranProceed() As Decimal
            Get
                ' Reads TranProceed as a Decimal.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.TranProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tablev_LorvoVexPositionTrn.TranProceedColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccProceed() As String
            Get
                ' AccProceed is likewise read as text rather than as a number.
                Return CType(Me(Me.tablev_LorvoVexPositionTrn.AccProceedColumn),String)
            End Get
            Set
                ' Writes the text into the AccProceed cell, which raises the change events like
                ' every other setter here.
                Me(Me.tablev_LorvoVexPositionTrn.AccProceedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
