' Wraps rows of two tables in the DsProGenBo dataset with typed properties, so callers read and
' write fields as DateTime, String, Decimal, Double or Integer instead of Object. Each row class
' is built by its table through a DataRowBuilder, and its constructor caches that table cast to
' its typed form. Every accessor then indexes the row by one of that table's column objects.
' Values live in the DataRow's own storage, so the properties keep no state beyond the cached
' table. The trial-balance row guards ServAmt and GSTAmt against DBNull with paired IsNull and
' SetNull methods, while every other getter casts the stored value directly.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Microsoft.VisualBasic
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexDailyTrialBalanceMstGetGSTRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend, so only this assembly can call it. DataRow's constructor takes a DataRowBuilder,
        ''' which a DataTable supplies when it creates a row, so a row is obtained from its table
        ''' (NewRow or a fill) rather than by New.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor binds the row to the builder's table, and Me.Table has no value
            ' before this call, which is why the cast below must come second.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the row's table is not a
            ' pvLorvoVexDailyTrialBalanceMstGetGSTDataTable. DataRow.Table cannot change after
            ' construction, so this cached field stays valid for the row's whole life.
            Me.tablepvLorvoVexDailyTrialBalanceMstGetGST = CType(Me.Table,pvLorvoVexDailyTrialBalanceMstGetGSTDataTable)
        End Sub
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code, so
        ''' breakpoints belong in the callers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TBDate() As System.DateTime
            Get
                ' Indexing by the cached DataColumn skips a name lookup and reads the default
                ' version: proposed during BeginEdit, current otherwise. A DBNull cell makes the
                ' Visual Basic conversion throw InvalidCastException unwrapped, and reading a
                ' deleted row throws DeletedRowInaccessibleException.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn),System.DateTime)
            End Get
            Set
                ' The value is boxed and handed to DataRow, which checks it against the column and
                ' raises ColumnChanging and ColumnChanged. Outside BeginEdit, this marks an
                ' Unchanged row as Modified at once.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.TBDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                ' No null guard here: CType from a DBNull cell to String throws
                ' InvalidCastException. Callers that may meet a null should test IsNull on
                ' GLCodeColumn before reading.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GLCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCurrencyCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.qCurrencyCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                ' ShortGL is its own column. Nothing here derives it from GLCode, so setting one
                ' leaves the other unchanged.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ShortGLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DebitAmt() As Decimal
            Get
                ' DebitAmt and CreditAmt are independent columns. Nothing here checks that they
                ' balance or that only one is non-zero, so both can hold values on the same row.
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.DebitAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CreditAmt() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.CreditAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ServAmt() As Decimal
            Get
                ' The Try turns the raw cast failure on a DBNull cell into a StrongTypingException
                ' that names the column and table, keeping the original InvalidCastException as
                ' the inner exception.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn),Decimal)
                Catch e As InvalidCastException
                    ' Example: if ServAmt holds DBNull, IsServAmtNull returns True and this getter
                    ' throws. After ServAmt = 12.50D, IsServAmtNull returns False and the getter
                    ' returns 12.50.
                    Throw New StrongTypingException("The value for column 'ServAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Decimal cannot carry DBNull, so this setter always stores a number. Clearing
                ' the cell goes through SetServAmtNull instead.
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn),Decimal)
                Catch e As InvalidCastException
                    ' The message is split across two literals joined with &, giving one string in
                    ' the same pattern as the ServAmt message.
                    Throw New StrongTypingException("The value for column 'GSTAmt' in table 'pvLorvoVexDailyTrialBalanceMstGetGST' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsServAmtNull() As Boolean
            ' Call this before reading ServAmt. It tests the cell for DBNull without any cast, so
            ' it returns False or True where the getter would throw.
            Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetServAmtNull()
            ' Convert.DBNull is the same singleton as DBNull.Value. The assignment goes through
            ' the indexer like the setter, so it raises the same change events, and DataRow throws
            ' NoNullAllowedException if the column's AllowDBNull is False.
            Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.ServAmtColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTAmtNull() As Boolean
            ' Same test as IsServAmtNull, applied to GSTAmt. The two columns are independent, so
            ' one can be null while the other holds an amount.
            Return Me.IsNull(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTAmtNull()
            ' Clears GSTAmt alone and leaves ServAmt as it was.
            Me(Me.tablepvLorvoVexDailyTrialBalanceMstGetGST.GSTAmtColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
        Inherits DataRow
        
        ''' <summary>
        ''' Follows the same construction rule as the trial-balance row: only a table's
        ''' DataRowBuilder reaches it, and the base constructor runs first so Me.Table exists for
        ''' the cast below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Every property in this class indexes through this cached table. The cast throws
            ' InvalidCastException if the builder came from any other table type.
            Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding = CType(Me.Table,pvLorvoVexPositionMstHstGetEqtImpairmentHoldingDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' Read through the Visual Basic Integer conversion. As with each getter in this
                ' class, a DBNull cell throws InvalidCastException directly rather than a
                ' StrongTypingException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterFlagColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As System.DateTime
            Get
                ' HistoryDate, PurchaseDate, MarketValueDate and MaturityDate are separate
                ' DateTime columns. Nothing here orders them, so for example a MaturityDate
                ' earlier than PurchaseDate is stored without complaint.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn),System.DateTime)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.HistoryDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' qMasterID, qProductType and qStockCode come back exactly as stored. No trimming
                ' or case change happens here, so comparisons see any padding the data carries.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qMasterIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qProductTypeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As System.DateTime
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn),System.DateTime)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As System.DateTime
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn),System.DateTime)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As System.DateTime
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn),System.DateTime)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' This qFundCode reads this table's own column. The trial-balance row's qFundCode
                ' belongs to a different table, and no link between the two is kept here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ParcelIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' CostSC and CostFC, like MarketValueSC and MarketValueFC, are stored side by
                ' side. The row never converts one into the other with ExchgRate, so changing one
                ' leaves its partner unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DevCostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                ' Status is a plain string, and no set of allowed values is enforced by this
                ' property.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StatusColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                ' BookValue and BookValue1Int are independent Decimal columns; this class keeps no
                ' rule linking them.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BookValue1IntColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LastMarketValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' ExchgRate is Double while the amounts are Decimal. In Visual Basic, Decimal *
                ' Double yields Double, so MarketValueFC * ExchgRate is a Double. Under Option
                ' Strict Off, assigning it to a Decimal property converts implicitly and throws
                ' OverflowException only when out of Decimal range.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExchgRateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                ' UnrealisedGainsStock is a Decimal amount that sits next to the string columns
                ' DRGainsStock and CRGainsStock. The row does not check that the amount and the
                ' two strings agree.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                ' Follows the same pattern as the stock columns: UnrealisedGainsExchg,
                ' DRGainsExchg and CRGainsExchg are set and read independently.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                ' TIncome, TRealisedGain, TRealisedGainFX and the two TUnrealised columns are
                ' stored values, not sums. The row never totals other columns into them, so they
                ' change only when set directly or reloaded.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TIncomeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                ' ValGains is returned as stored; no valuation is computed here.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValGainsColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' CheckValReturn, Ratio, PriceCurr, PurchaseYTM and ValueYTM are Double, so they
                ' carry binary rounding and exact equality tests on them are fragile, unlike the
                ' Decimal amounts. For example, 0.1 has no exact Double form.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CheckValReturnColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                ' Ratio is read as stored, and no division happens in this getter, so it cannot
                ' raise a divide-by-zero error itself.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.RatioColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PriceCurrColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                ' Like every getter in this class, this throws InvalidCastException for a DBNull
                ' cell. Test IsNull on ValueYTMColumn first when a null is possible.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValueYTMColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
