' Gives typed, named access to the cells of four DataRow kinds inside the DsProGenBo DataSet, so
' callers read and write fields as Decimal, String, Date and so on instead of indexing the row and
' casting by hand. Every accessor passes a column object from the row's own typed table to the
' DataRow indexer, and the constructors here fetch that typed table once and keep it for all later
' reads and writes. The sp_EodPriceCheck rows add Is...Null and Set...Null pairs for their
' nullable columns, and turn a failed cast on those columns into a StrongTypingException. The
' other getters do a bare CType, so callers must know a cell holds a value before reading it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetBidHoldingSelectRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor by default. The same
        ''' attribute pair repeats on every member below and changes no runtime behaviour.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                ' The indexer returns the boxed cell value as Object, and CType converts it to
                ' Decimal. No catch wraps the cast here, so a DBNull cell raises the conversion's
                ' own exception to the caller, not a StrongTypingException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TestValueColumn),Decimal)
            End Get
            Set
                ' Writing through the DataRow indexer, not a private field, means the DataTable
                ' sees the change. Its column type, constraints and row-state tracking apply, and
                ' its ColumnChanging and ColumnChanged events fire.
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String columns use the same get/set pattern as the numeric ones. Nothing here maps an
        ''' empty string to DBNull or the reverse, so whatever the cell holds is what the caller
        ''' gets.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer flag column. The code gives no meaning to particular values, so any Integer the
        ''' column accepts can be stored and read back unchanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                ' CType to Integer on a boxed numeric value converts it rather than only unboxing.
                ' A stored Double such as 2.5 would be rounded under Visual Basic's banker's
                ' rounding to 2, not rejected.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double, not Decimal, is used for this value, so it carries binary floating-point
        ''' rounding when combined with the Decimal amounts elsewhere in this row.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short property. Values must fit -32768 to 32767 to come back through this getter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' If the stored value is a wider numeric type, CType narrows it. Something like
                ' 40000 would raise OverflowException, because it is outside the Short range.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.iDeltaColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column read and written directly. No range check is made here, so zero, negative
        ''' or NaN values pass through unchanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DurationColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DurationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount column, converted with CType exactly like TestValue.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.MaturityProfitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. The Date type carries no time-zone information, so the value is returned
        ''' exactly as stored.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' CType to Date on the boxed cell. A DBNull cell cannot become a Date, so callers
                ' must be sure the column is filled before reading.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column holding free text. Length and content are left to the DataTable column
        ''' definition, not checked here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another Double column, read and written straight through the indexer with no scaling.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortYTM() As Double
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column paired with the FX and Dr/Cr string columns below. This class only stores
        ''' each one separately and does not enforce any link between them.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterestSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccruedInterestSCColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccIntFx() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccIntFxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AccIntFxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired string columns. DrAccIntFx and CrAccIntFx are independent cells, and setting one
        ''' does not touch the other.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrAccIntFx() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAccIntFxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAccIntFxColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAccIntFx() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAccIntFxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAccIntFxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column read and written the same way as AccruedInterestSC above.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreationSC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreationSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column grouped with the DrAmortAccreFX and CrAmortAccreFX strings that follow.
        ''' As with the interest columns, no rule here ties the three together.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreFX() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.AmortAccreFXColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrAmortAccreFX() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAmortAccreFXColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrAmortAccreFXColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrAmortAccreFX() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAmortAccreFXColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrAmortAccreFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column despite its name. The getter converts with CType and applies no Boolean
        ''' meaning to it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ECLTest() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ECLTestColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ECLTestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read with a bare cast. No list of allowed values is checked in this
        ''' accessor.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.ValMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount followed by the DrWTHTax and CrWTHTax string columns, each exposed
        ''' through its own independent property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTax() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.WTHTaxColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.WTHTaxColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrWTHTax() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrWTHTaxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.DrWTHTaxColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CrWTHTax() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrWTHTaxColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CrWTHTaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String code column. This property does no trimming or case normalisation, so comparisons
        ''' against it must match the stored text exactly.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.qInvTypeColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.BCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column, read with the same unguarded CType as the other Integer properties of
        ''' this row.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column, exposed with no default value. Reading it from a DBNull cell fails
        ''' rather than returning zero.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqFC() As Decimal
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.PreAcqFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column. Nothing in this class builds or validates a prefix format, and the value
        ''' is only stored and returned.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPrefix() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetBidHoldingSelect.GLPrefixColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last column of this row. It is a plain String, read and written through the same table
        ''' reference as every property above.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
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
        ''' Typed table this row belongs to, kept so each accessor can reach the strongly typed
        ''' column objects without casting Me.Table on every call.
        ''' </summary>
        Private tablesp_EodPriceCheck As sp_EodPriceCheckDataTable
        
        ''' <summary>
        ''' Friend, and taking a DataRowBuilder, so only code in this assembly can create these
        ''' rows. DataRowBuilder comes from the DataTable's own row-creation path, such as NewRow,
        ''' so every row is born attached to its table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by the base constructor, so this cast has to follow MyBase.New. If
            ' the row were built for any table other than an sp_EodPriceCheckDataTable, the cast
            ' would throw here.
            Me.tablesp_EodPriceCheck = CType(Me.Table,sp_EodPriceCheckDataTable)
        End Sub
        
        ''' <summary>
        ''' qStockCode has no Is/Set...Null pair and no StrongTypingException wrapper, unlike the
        ''' three columns after it. The accessors therefore treat it as a column that normally holds
        ''' a value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Bare cast with no catch. A DBNull stock code surfaces as the cast's own
                ' exception, not a StrongTypingException.
                Return CType(Me(Me.tablesp_EodPriceCheck.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheck.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Short column. Check IsEQTSourceNull before reading, or be ready for
        ''' StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                Try 
                    ' A DBNull cell cannot convert to Short, so CType throws InvalidCastException.
                    ' The catch below relies on exactly that exception type.
                    Return CType(Me(Me.tablesp_EodPriceCheck.EQTSourceColumn),Short)
                Catch e As InvalidCastException
                    ' Re-throws with a message naming the column and table, and keeps the
                    ' InvalidCastException as InnerException. For example, reading EQTSource from
                    ' a row where SetEQTSourceNull was called ends up here.
                    Throw New StrongTypingException("The value for column 'EQTSource' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Short stores a real value. Use SetEQTSourceNull, not this setter, to
                ' put the cell back to DBNull.
                Me(Me.tablesp_EodPriceCheck.EQTSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Integer column guarded the same way as EQTSource. The InvalidCastException from
        ''' a DBNull cell becomes a StrongTypingException that names PassFlag.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheck.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheck.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String column. Its getter only returns a value when IsMessageNull is False,
        ''' otherwise it throws StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    ' CType of a DBNull cell to String is expected to fail with
                    ' InvalidCastException, which the catch converts. Any other exception type is
                    ' not caught.
                    Return CType(Me(Me.tablesp_EodPriceCheck.MessageColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheck.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The safe way to test the cell before reading EQTSource. DataRow.IsNull compares the
        ''' stored value to DBNull and does not throw for a null cell.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQTSourceNull() As Boolean
            ' Uses the cached typed table's column object, so the check always refers to the same
            ' column the getter and setter use.
            Return Me.IsNull(Me.tablesp_EodPriceCheck.EQTSourceColumn)
        End Function
        
        ''' <summary>
        ''' Resets EQTSource to DBNull, after which IsEQTSourceNull returns True and the EQTSource
        ''' getter throws StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQTSourceNull()
            ' System.Convert.DBNull is the same value as DBNull.Value. Writing it through the
            ' indexer is the only way to store null here, because the typed setter accepts only a
            ' Short.
            Me(Me.tablesp_EodPriceCheck.EQTSourceColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PassFlag, to be checked before reading that property.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            ' Reads the cell's null state only, so it works even when the stored value could not
            ' convert to Integer.
            Return Me.IsNull(Me.tablesp_EodPriceCheck.PassFlagColumn)
        End Function
        
        ''' <summary>
        ''' Clears PassFlag to DBNull, so the PassFlag getter throws until a new Integer is
        ''' assigned.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablesp_EodPriceCheck.PassFlagColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Message. It returns True for DBNull only, and an empty string counts as a
        ''' value.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            ' Same IsNull check as the other nullable columns, against the Message column object.
            Return Me.IsNull(Me.tablesp_EodPriceCheck.MessageColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull in Message, which is distinct from storing an empty string with the setter.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            ' Writes through the indexer, so the change is tracked and raises the table's column
            ' events like any other assignment.
            Me(Me.tablesp_EodPriceCheck.MessageColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodPriceCheckBNDRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for this row, used by every accessor below to get its column objects.
        ''' </summary>
        Private tablesp_EodPriceCheckBND As sp_EodPriceCheckBNDDataTable
        
        ''' <summary>
        ''' Only the table's row-creation path can build this row, through the DataRowBuilder passed
        ''' to the base constructor.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Runs after MyBase.New has attached the row, so Me.Table is already set. The cast
            ' fails if the owning table is not an sp_EodPriceCheckBNDDataTable.
            Me.tablesp_EodPriceCheckBND = CType(Me.Table,sp_EodPriceCheckBNDDataTable)
        End Sub
        
        ''' <summary>
        ''' Stock-code column, read with a bare cast and given no null helpers, the same as
        ''' qStockCode in sp_EodPriceCheckRow.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_EodPriceCheckBND.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike EQTSource in the sibling row, this Short column has no try/catch and no
        ''' Is/Set...Null pair, so the accessors expect it always filled.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BNDSource() As Short
            Get
                ' A DBNull or out-of-range value makes CType throw directly, as
                ' InvalidCastException or OverflowException, with no wrapping message.
                Return CType(Me(Me.tablesp_EodPriceCheckBND.BNDSourceColumn),Short)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.BNDSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Integer flag. Check IsPassFlagNull first, or the getter throws
        ''' StrongTypingException for a DBNull cell.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    ' The message names table sp_EodPriceCheckBND, so the error shows which of the
                    ' two price-check row types held the null.
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheckBND' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String column handled exactly like Message in sp_EodPriceCheckRow, but against
        ''' this row's own table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckBND.MessageColumn),String)
                Catch e As InvalidCastException
                    ' Wraps the InvalidCastException so callers catching StrongTypingException
                    ' handle both nullable columns of this row the same way.
                    Throw New StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheckBND' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests PassFlag for DBNull without attempting the Integer conversion, so it never throws
        ''' for a null cell.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckBND.PassFlagColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            ' Clears PassFlag. Afterwards IsPassFlagNull is True until the setter stores a number.
            Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Message. Only DBNull counts as null here.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckBND.MessageColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            ' Stores DBNull in Message through the indexer, so the change is tracked like any
            ' other assignment.
            Me(Me.tablesp_EodPriceCheckBND.MessageColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend constructor taking a DataRowBuilder, so rows are created only through the owning
        ''' table.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table after the base constructor has attached the row. The
            ' properties below read their column objects from this reference.
            Me.tablepLorvoVexPositionMstHstSelectPerfAttrData = CType(Me.Table,pLorvoVexPositionMstHstSelectPerfAttrDataDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer column with a bare cast and no null helpers. A DBNull cell makes the getter
        ''' throw the cast's exception directly.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. Every property in this row is unguarded, so each must hold a value before
        ''' it is read.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' Converts the boxed cell to Date with CType. A DBNull here cannot produce a
                ' default date and throws instead.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String identifier column, stored and returned exactly as given, with no trimming.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column, read and written directly through the cached table's column object.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second Date column of this row. This accessor keeps no ordering rule between
        ''' PurchaseDate and HistoryDate.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseDateColumn),Date)
            End Get
            Set
                ' Writes the Date through the indexer, so the owning table's column type and
                ' events apply to the new value.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseDateColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
