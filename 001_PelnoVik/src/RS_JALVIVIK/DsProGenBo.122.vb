' Wraps rows of several tables in the DsProGenBo DataSet in typed classes, so callers read and
' write cells as String, Short, Integer, Decimal and Date properties instead of untyped Object
' values. Each row class holds a reference to its own typed DataTable, set once in its
' constructor, and every accessor reaches its cell through that table's DataColumn objects rather
' than by column name. Null handling comes in pairs: an IsXNull function reports whether a cell
' holds DBNull, and a SetXNull sub stores DBNull there. Some getters turn a failed cast into a
' StrongTypingException and others let it through unchanged. Callers should therefore test IsXNull
' before reading any column that may be empty.
Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDCIHoldingForMaturityRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reports whether the qCPCode cell holds DBNull by passing the typed table's column object
        ''' to DataRow.IsNull, which avoids a lookup by name. Call it before reading this column's
        ''' value, because a DBNull cell cannot be cast to a typed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            ' IsNull reads the row's default version, so on a row whose RowState is Deleted the
            ' check itself throws DeletedRowInaccessibleException. Test RowState first wherever
            ' deleted rows can reach this code.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull through the row indexer. That raises the table's ColumnChanging and
        ''' ColumnChanged events and, for an attached Unchanged row, moves RowState to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            ' Convert.DBNull is the same object as DBNull.Value, so IsqCPCodeNull returns True
            ' immediately after this write.
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Applies the same DBNull test to qCurrencyPair. A cell holding an empty string is not
        ''' DBNull, so this returns False for blank text, and callers must check for that case
        ''' separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyPairNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn)
        End Function
        
        ''' <summary>
        ''' Once written, the DBNull stays in the Current version until a new value is stored or
        ''' RejectChanges restores the Original version of a modified row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyPairNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyPairColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Probes qDerType without reading its value, so no cast is attempted and no cast exception
        ''' can arise from the check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqDerTypeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn)
        End Function
        
        ''' <summary>
        ''' Inside a BeginEdit block the DBNull goes to the Proposed version and becomes Current
        ''' only on EndEdit. CancelEdit discards it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqDerTypeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qDerTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null for UnderlyingAsset. Stored values such as zero or empty text
        ''' make this return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnderlyingAssetNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn)
        End Function
        
        ''' <summary>
        ''' Because the write raises ColumnChanging first, a handler on that event can change the
        ''' proposed value or throw to stop the clearing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnderlyingAssetNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.UnderlyingAssetColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other checks, this takes no version argument. It therefore reflects the default
        ''' version: Proposed while an edit is open, otherwise Current.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDayCountBasisNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn)
        End Function
        
        ''' <summary>
        ''' After AcceptChanges the DBNull also becomes the Original value of DayCountBasis, and
        ''' RejectChanges no longer brings the earlier value back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDayCountBasisNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.DayCountBasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.ValCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with SetqCurrencyCodeNull below. After that call this returns True, and after any
        ''' non-null assignment to the same cell it returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCurrencyCodeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qCurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFloatCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFloatCurrencyNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.qFloatCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero in CapValue makes this return False, so an empty cell and a zero stay
        ''' distinguishable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCapValueNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCapValueNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.CapValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecondPrincipalNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn)
        End Function
        
        ''' <summary>
        ''' Each SetXNull sub touches exactly one cell. Clearing SecondPrincipal leaves every other
        ''' column of the row as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecondPrincipalNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetDCIHoldingForMaturity.SecondPrincipalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_EodPriceCheckIRSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row, cast once in the constructor. Every accessor below takes
        ''' its column objects, such as qStockCodeColumn and EQTSourceColumn, from this field
        ''' instead of recasting Me.Table on each call.
        ''' </summary>
        Private tablesp_EodPriceCheckIRS As sp_EodPriceCheckIRSDataTable
        
        ''' <summary>
        ''' Friend limits construction to code in the same assembly. The owning DataTable supplies
        ''' the DataRowBuilder when it creates a row, for example through NewRow. MyBase.New must
        ''' run first, because Me.Table is set by the base constructor and the next line reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EodPriceCheckIRS = CType(Me.Table,sp_EodPriceCheckIRSDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try, unlike EQTSource, PassFlag and Message. A failing cast here
        ''' therefore reaches the caller as the raw exception rather than as a
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode As String
            Get
                Return CType(Me(Me.tablesp_EodPriceCheckIRS.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckIRS.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' If the EQTSource cell holds DBNull, CType to Short throws InvalidCastException. The
        ''' getter catches it and rethrows a StrongTypingException with the cast error as inner
        ''' exception, so test IsEQTSourceNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource As Short
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckIRS.EQTSourceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EQTSource' in table 'sp_EodPriceCheckIRS' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short is boxed and stored through the indexer. A value of 0 is a real value,
                ' so IsEQTSourceNull returns False afterwards.
                Me(Me.tablesp_EodPriceCheckIRS.EQTSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a row whose PassFlag cell is DBNull, IsPassFlagNull returns True and reading
        ''' PassFlag throws StrongTypingException. After PassFlag = 1, the check returns False and
        ''' the getter returns 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckIRS.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheckIRS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckIRS.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType from DBNull to String also fails in Visual Basic. An empty Message cell therefore
        ''' throws StrongTypingException here instead of returning Nothing or an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckIRS.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheckIRS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckIRS.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True here means the EQTSource getter will throw StrongTypingException. False means the
        ''' cell holds a value the getter can cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQTSourceNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckIRS.EQTSourceColumn)
        End Function
        
        ''' <summary>
        ''' No Short value stands for null, so through the typed members this sub is the way to
        ''' empty the EQTSource cell again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQTSourceNull()
            Me(Me.tablesp_EodPriceCheckIRS.EQTSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates an empty PassFlag from a stored 0, a difference the Integer getter cannot
        ''' express on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckIRS.PassFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablesp_EodPriceCheckIRS.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before formatting Message for display, because the getter throws when the
        ''' cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckIRS.MessageColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than an empty string. Afterwards IsMessageNull returns True and the
        ''' Message getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            Me(Me.tablesp_EodPriceCheckIRS.MessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_EodZeroPriceCheckPDTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row. This row class exposes a single column, TestMessage,
        ''' through it.
        ''' </summary>
        Private tablesp_EodZeroPriceCheckPDT As sp_EodZeroPriceCheckPDTDataTable
        
        ''' <summary>
        ''' Follows the same order as the other row classes: the base constructor attaches the row
        ''' to its table, and only then is Me.Table read and cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_EodZeroPriceCheckPDT = CType(Me.Table,sp_EodZeroPriceCheckPDTDataTable)
        End Sub
        
        ''' <summary>
        ''' TestMessage may be DBNull. The getter rethrows the failed cast as StrongTypingException,
        ''' so call IsTestMessageNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestMessage As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestMessage' in table 'sp_EodZeroPriceCheckPDT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTestMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTestMessageNull()
            ' After this write IsTestMessageNull returns True until a string is assigned to
            ' TestMessage again.
            Me(Me.tablesp_EodZeroPriceCheckPDT.TestMessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexMasterExtHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for this row. The Integer, Date, String and Decimal accessors below
        ''' all resolve their column objects through it.
        ''' </summary>
        Private tableLorvoVexMasterExtHst As LorvoVexMasterExtHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the table that built the row is not a
            ' LorvoVexMasterExtHstDataTable.
            Me.tableLorvoVexMasterExtHst = CType(Me.Table,LorvoVexMasterExtHstDataTable)
        End Sub
        
        ''' <summary>
        ''' None of the getters in this class has a Try. A DBNull cell therefore surfaces as the
        ''' cast's own InvalidCastException, not as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag As Integer
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date is stored with its time part. Comparisons against HistoryDate therefore compare
        ''' full DateTime values, not just the day.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate As Date
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qLoanAccCode As String
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.qLoanAccCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.qLoanAccCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A written value passes through the indexer, which converts it to the column's DataType.
        ''' The getter converts back with CType, so reading right after IntEarned = 12.5D returns
        ''' 12.5 as long as the column type can hold that number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntEarned As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.IntEarnedColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.IntEarnedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntPaid As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.IntPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.IntPaidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IntEarned, IntPaid, IntCapitalise, PenaltyIntPaid and ExpensePaid are independent cells.
        ''' Nothing in this class adds them up or keeps them consistent with each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntCapitalise As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.IntCapitaliseColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.IntCapitaliseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PenaltyIntPaid As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.PenaltyIntPaidColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.PenaltyIntPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpensePaid As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexMasterExtHst.ExpensePaidColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexMasterExtHst.ExpensePaidColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstExtHstRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the table that built the row is not a
            ' pvLorvoVexPositionMstExtHstDataTable.
            Me.tablepvLorvoVexPositionMstExtHst = CType(Me.Table,pvLorvoVexPositionMstExtHstDataTable)
        End Sub
        
        ''' <summary>
        ''' As in LorvoVexMasterExtHstRow, every getter here casts without a Try. Reading a DBNull
        ''' cell throws InvalidCastException directly to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.HistoryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate, MarketValueDate and MaturityDate are set independently. Nothing here
        ''' checks their order, so a MaturityDate earlier than PurchaseDate is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.PurchaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnitFaceValue is read and written as a Decimal with no scaling applied. The number
        ''' stored is the number returned, within the limits of the column's DataType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate cells. Setting one does not update the other, so callers
        ''' must keep them in step themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.CostSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DevCostFC is a third, independent Decimal cell, and nothing in this class derives it
        ''' from CostFC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.DevCostFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.StatusColumn),String)
            End Get
            Set
                ' Any string is accepted here. If the column has a MaxLength, the indexer rejects
                ' a longer string with an exception, and the cell keeps its old value.
                Me(Me.tablepvLorvoVexPositionMstExtHst.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int are stored side by side, and neither is computed from the
        ''' other in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC is set directly by callers. No code in this class derives it from
        ''' MarketValueDate or from the cost columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstExtHst.MarketValueSCColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
