' Gives typed, per-column access to the rows of four result tables held in the DsProGenBo DataSet.
' Each row class reads and writes through the DataRow indexer, keyed by a DataColumn object taken
' from its owning typed table, so every read is a cast from Object and every write is a store into
' the row's storage. Rows are built from a DataRowBuilder, and the constructor caches the owning
' table, cast to its typed class, before any property can run. Some columns have Is...Null and
' Set...Null pairs that callers should test before reading; those getters wrap a failed cast in
' StrongTypingException, while the other getters let the cast exception pass out unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor. The getter below has no
        ''' Try block, so if the cell holds DBNull the conversion exception reaches the caller as it
        ''' is, not wrapped in StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                ' The lookup is keyed by the DataColumn object rather than the column name, so
                ' renaming the column in the schema does not break this accessor as long as the
                ' typed table still exposes BCCColumn.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn),String)
            End Get
            Set
                ' Assigning through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events. It throws if the column is read-only or the row has been
                ' deleted, so the write can fail even though value is already a String.
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                ' CType from Object goes through Visual Basic's runtime conversion. A stored value
                ' of another numeric type is converted rather than rejected, and a value outside
                ' the Integer range raises OverflowException instead of being truncated.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn),Integer)
            End Get
            Set
                ' The Integer is boxed before it reaches the indexer. The column's own DataType
                ' decides how it is stored, so a mismatch surfaces here as an ArgumentException
                ' from the DataRow, not at compile time.
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqFC() As Decimal
            Get
                ' Decimal keeps base-ten digits exactly, so a stored 0.10 reads back as 0.10 with
                ' no binary rounding. This differs from the Double exchange-rate column further
                ' down.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPrefix() As String
            Get
                ' Like BCC, this string getter has no null guard, so callers must know the column
                ' is populated before reading it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                ' Reading the column and casting it fresh on every access means later edits to the
                ' row, from any code path, are always seen here. Nothing is cached in the row
                ' object.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qAgentCodeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodPriceCheckRow
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the owning table already cast to its typed class, so each property can reach its
        ''' column objects without casting Me.Table on every call. It is set once, in the
        ''' constructor, and every member below depends on it.
        ''' </summary>
        Private tablesp_EodPriceCheck As sp_EodPriceCheckDataTable
        
        ''' <summary>
        ''' Friend scope keeps callers outside the assembly from building a row directly. The owning
        ''' table's row factory supplies the DataRowBuilder when NewRow is called.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to its table, and Me.Table is Nothing until it
            ' has run. That is why this call has to come before the field assignment on the next
            ' line.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belongs to any table other than
            ' sp_EodPriceCheckDataTable, so a row of this class can only live in that table.
            Me.tablesp_EodPriceCheck = CType(Me.Table,sp_EodPriceCheckDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' This getter has no Try block and no IsNull helper in this class, so DBNull in
                ' qStockCode surfaces as a plain cast exception.
                Return CType(Me(Me.tablesp_EodPriceCheck.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheck.qStockCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                ' The Try block exists only to turn a DBNull cast failure into a clearer error.
                ' For example, on a freshly added row whose EQTSource was never set, the cast of
                ' DBNull.Value fails and the caller gets StrongTypingException, whose
                ' InnerException is the original InvalidCastException.
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheck.EQTSourceColumn),Short)
                Catch e As InvalidCastException
                    ' The message assumes DBNull is the only cause of an InvalidCastException
                    ' here. Any other cast failure in this column is reported with the same text,
                    ' so check InnerException when diagnosing.
                    Throw New StrongTypingException("The value for column 'EQTSource' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is Short, so any out-of-range number is rejected by the caller's
                ' own conversion to Short, before the DataRow sees it.
                Me(Me.tablesp_EodPriceCheck.EQTSourceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    ' PassFlag is read as Integer. A DBNull value is treated exactly as for
                    ' EQTSource: call IsPassFlagNull first, for example If Not
                    ' row.IsPassFlagNull() Then ok = row.PassFlag.
                    Return CType(Me(Me.tablesp_EodPriceCheck.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    ' The wrapped exception carries the table name sp_EodPriceCheck, which tells
                    ' this table apart from the BND table, whose PassFlag error text is otherwise
                    ' identical.
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheck.PassFlagColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    ' A string column still needs the guard. Casting DBNull.Value to String does
                    ' not yield Nothing or an empty string here, so a null Message reaches the
                    ' catch below.
                    Return CType(Me(Me.tablesp_EodPriceCheck.MessageColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting Message to Nothing is not the same as calling SetMessageNull. Use
                ' SetMessageNull when the intent is a database null.
                Me(Me.tablesp_EodPriceCheck.MessageColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQTSourceNull() As Boolean
            ' IsNull with a DataColumn checks the row's default version. For a row being edited,
            ' it reports the proposed value, not the original one.
            Return Me.IsNull(Me.tablesp_EodPriceCheck.EQTSourceColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQTSourceNull()
            ' Convert.DBNull is DBNull.Value. After this call IsEQTSourceNull returns True and the
            ' EQTSource getter throws StrongTypingException. If the column disallows nulls, the
            ' assignment throws NoNullAllowedException instead.
            Me(Me.tablesp_EodPriceCheck.EQTSourceColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            ' This is the test to run before reading PassFlag. It is the only way to read a null
            ' state without catching an exception.
            Return Me.IsNull(Me.tablesp_EodPriceCheck.PassFlagColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            ' Clearing PassFlag this way leaves the other columns untouched. Only this one cell
            ' becomes DBNull.
            Me(Me.tablesp_EodPriceCheck.PassFlagColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            ' Callers that treat a missing Message as blank should test here and substitute their
            ' own default, because the getter never returns one.
            Return Me.IsNull(Me.tablesp_EodPriceCheck.MessageColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            ' This writes DBNull into Message. It goes through the same indexer as the setter, so
            ' ColumnChanging handlers see DBNull.Value as the proposed value.
            Me(Me.tablesp_EodPriceCheck.MessageColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodPriceCheckBNDRow
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the owning table cast to its typed class. It mirrors the field in
        ''' sp_EodPriceCheckRow, but it points at a different table type, so the column objects are
        ''' not interchangeable between the two classes.
        ''' </summary>
        Private tablesp_EodPriceCheckBND As sp_EodPriceCheckBNDDataTable
        
        ''' <summary>
        ''' Rows of this class are created only by the owning table's row factory, which supplies
        ''' the DataRowBuilder.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' This call binds the row to its table, so it must come before reading Me.Table on the
            ' next line.
            MyBase.New(rb)
            ' The cast fails with InvalidCastException unless the table is an
            ' sp_EodPriceCheckBNDDataTable.
            Me.tablesp_EodPriceCheckBND = CType(Me.Table,sp_EodPriceCheckBNDDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' The column is keyed through this class's own table field. The same name in
                ' sp_EodPriceCheckRow refers to a different DataColumn object.
                Return CType(Me(Me.tablesp_EodPriceCheckBND.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.qStockCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BNDSource() As Short
            Get
                ' Unlike EQTSource in the other price-check row, BNDSource has no Try block and no
                ' null helpers, so DBNull here escapes as the raw cast exception.
                Return CType(Me(Me.tablesp_EodPriceCheckBND.BNDSourceColumn),Short)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.BNDSourceColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    ' This uses the same wrap-on-cast-failure scheme as the other PassFlag. A
                    ' DBNull cell yields StrongTypingException, with the InvalidCastException kept
                    ' as the inner exception.
                    Return CType(Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheckBND' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    ' A null Message reaches the catch rather than returning Nothing, so guard the
                    ' read with IsMessageNull.
                    Return CType(Me(Me.tablesp_EodPriceCheckBND.MessageColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheckBND' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.MessageColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            ' Test this before reading PassFlag to avoid the exception path entirely.
            Return Me.IsNull(Me.tablesp_EodPriceCheckBND.PassFlagColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            ' After this call IsPassFlagNull returns True until a value is assigned again through
            ' the setter.
            Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn) = System.Convert.DBNull
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            ' This reports the null state of Message in the row's default version, without
            ' throwing.
            Return Me.IsNull(Me.tablesp_EodPriceCheckBND.MessageColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            ' This stores DBNull.Value in Message. It throws NoNullAllowedException if the
            ' column's AllowDBNull is False.
            Me(Me.tablesp_EodPriceCheckBND.MessageColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend scope means only code in this assembly, normally the owning table's row factory,
        ''' can build a row of this class.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' This caches the owning table as pLorvoVexPositionMstHstSelectPerfAttrDataDataTable,
            ' which every property below uses to find its column. The cast throws
            ' InvalidCastException for any other table type.
            Me.tablepLorvoVexPositionMstHstSelectPerfAttrData = CType(Me.Table,pLorvoVexPositionMstHstSelectPerfAttrDataDataTable)
        End Sub
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' None of the getters in this class has a Try block or a null helper. Any DBNull
                ' cell raises the conversion's own exception rather than StrongTypingException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterFlagColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' CType to Date unboxes the stored DateTime. A DBNull history date fails here with
                ' the cast exception.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.HistoryDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' The ID is handed back exactly as stored, with no trimming or case change.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qProductTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' PurchaseDate, MarketValueDate and MaturityDate each read their own column
                ' separately. Nothing here checks that they are ordered relative to one another.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                ' The date is read fresh from the row's storage on each call, so a value written
                ' through the setter is seen at once by later reads.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' A row with no maturity date stored as DBNull cannot be read through this
                ' property, because there is no IsNull helper in this class to test first.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MaturityDateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qFundCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qStockCodeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                ' ParcelID is a String column. Comparisons made by callers follow ordinary string
                ' rules, not numeric ones.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ParcelIDColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' The Decimal columns, from UnitFaceValue onward, convert through Visual Basic's
                ' runtime CType. A stored value of a different numeric type is converted, and one
                ' outside Decimal's range raises OverflowException.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' CostSC and CostFC are separate columns. Neither getter derives one from the
                ' other or applies ExchgRate.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CostSCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CostFCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                ' DevCostFC is read as stored. The row does no arithmetic with CostFC.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DevCostFCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is a free String with no validation in the setter, so any text the column
                ' accepts can be written.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.StatusColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BookValueColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                ' BookValue1Int is typed Decimal despite its name, and it is read with a Decimal
                ' cast like BookValue above.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BookValue1IntColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueSCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                ' MarketValueFC and RefMarketValueFC are independent cells. Changing one through
                ' its setter leaves the other as it was.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueFCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LastMarketValueColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' ExchgRate is a Double, unlike the Decimal amount columns. A value such as 0.1 is
                ' held in binary and may not round-trip exactly when multiplied against Decimal
                ' amounts.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExchgRateColumn),Double)
            End Get
            Set
                ' The Double is boxed and stored according to the column's DataType. Assigning
                ' Double.NaN is accepted by this setter.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExchgRateColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                ' DRGainsStock and CRGainsStock are String columns, although the gain amount
                ' beside them is Decimal. They are returned as text with no numeric conversion.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsStockColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsStockColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' UnrealisedGainsExchg is a Decimal, read independently of UnrealisedGainsStock.
                ' Any total of the two is left to callers.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                ' This follows the same text-typed pattern as DRGainsStock, for the exchange side.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                ' TIncome, TRealisedGain and TRealisedGainFX are plain Decimal reads. Each throws
                ' the raw cast exception on DBNull.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TIncomeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                ' This is the last accessor of the class, and it follows the same direct
                ' indexer-and-cast pattern with no null handling.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainFXColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
