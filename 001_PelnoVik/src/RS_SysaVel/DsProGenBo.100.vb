' Typed row classes expose each column of three DataTables in the enclosing DataSet as strongly
' typed properties, reading and writing the underlying DataRow through its column-indexed item
' property. Each row reaches its owning typed table through a field of that table's type, and
' every accessor asks that table for the column object, so a row only works once the table has
' built it through a DataRowBuilder. Getters unbox the cell with CType, so a DBNull cell raises
' InvalidCastException. For columns that may be DBNull, the getter turns that exception into a
' StrongTypingException, and paired IsXNull and SetXNull methods let callers test for DBNull or
' store it. Setters hand the value straight to DataRow, which applies the column's own type and
' constraint checks. With Option Strict Off, CType from Object uses the Visual Basic runtime
' conversion, so a convertible value is converted rather than rejected.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_EodPriceCheckRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' PassFlag may hold DBNull, so callers should check IsPassFlagNull before reading; the
        ''' getter cannot return a placeholder value for a missing flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                ' CType from Object converts any value the runtime can turn into Integer, but
                ' DBNull cannot be converted and raises InvalidCastException, which the Catch
                ' below handles.
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheck.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Rewrapping keeps the InvalidCastException as the inner exception while
                    ' naming the column and table. For example, after SetPassFlagNull, reading
                    ' PassFlag lands here instead of returning 0.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer triggers the table's column-changing events
                ' and the column's type check, so a value the column cannot store fails here, not
                ' on a later read.
                Me(Me.tablesp_EodPriceCheck.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Message follows the same nullable pattern as PassFlag: a DBNull cell surfaces as a
        ''' StrongTypingException, so callers should test IsMessageNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                ' CType of DBNull to String throws instead of returning Nothing, so an absent
                ' message cannot be told apart by comparing the result with Nothing.
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheck.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheck' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing through this setter is not the same as calling SetMessageNull;
                ' use SetMessageNull to store DBNull explicitly so that IsMessageNull reports it.
                Me(Me.tablesp_EodPriceCheck.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the null test and the null setter for EQTSource appear here; they work on the
        ''' column object held by the owning table, just as the PassFlag and Message helpers do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEQTSourceNull() As Boolean
            ' DataRow.IsNull checks the current version of the cell for DBNull without converting
            ' it, so it never throws the way the typed getters do.
            Return Me.IsNull(Me.tablesp_EodPriceCheck.EQTSourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEQTSourceNull()
            ' Convert.DBNull is the same instance as DBNull.Value; storing it marks the cell as
            ' missing, which IsEQTSourceNull then reports as True.
            Me(Me.tablesp_EodPriceCheck.EQTSourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading PassFlag. True means the getter would throw, and False means
        ''' the CType conversion will be attempted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheck.PassFlagColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsPassFlagNull returns True; the write goes through the DataRow indexer
        ''' and so still fires the usual column-change events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablesp_EodPriceCheck.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for the Message getter. For example, a row whose Message is DBNull
        ''' returns True here, and reading Message would throw a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheck.MessageColumn)
        End Function
        
        ''' <summary>
        ''' Storing DBNull here is how a caller clears Message; afterwards both IsMessageNull and
        ''' the getter's exception path reflect the missing value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            Me(Me.tablesp_EodPriceCheck.MessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodPriceCheckBNDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cached once at construction so each accessor can reach its column
        ''' objects without casting Me.Table again on every call.
        ''' </summary>
        Private tablesp_EodPriceCheckBND As sp_EodPriceCheckBNDDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so rows come from the owning table's row builder, for example
        ''' through NewRow, and not from outside code; the builder supplies the table the cast below
        ''' relies on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds only when the builder belongs to a sp_EodPriceCheckBNDDataTable;
            ' any other table type would make CType throw InvalidCastException while the row is
            ' being constructed.
            Me.tablesp_EodPriceCheckBND = CType(Me.Table,sp_EodPriceCheckBNDDataTable)
        End Sub
        
        ''' <summary>
        ''' qStockCode has no null helpers and no Try block. If the cell ever holds DBNull, the
        ''' getter raises a plain InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Callers cannot pre-check this column through a typed IsNull method; they would
                ' need DataRow.IsNull with the column object to guard the read.
                Return CType(Me(Me.tablesp_EodPriceCheckBND.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BNDSource is read as Short, so the cell must hold a value the runtime can convert to a
        ''' 16-bit integer; DBNull or an out-of-range value makes CType throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BNDSource() As Short
            Get
                ' Conversion happens on every read, and nothing is cached on the row, so a later
                ' change to the cell is seen by the next read.
                Return CType(Me(Me.tablesp_EodPriceCheckBND.BNDSourceColumn),Short)
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.BNDSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In this table PassFlag is nullable, like PassFlag in sp_EodPriceCheck, and the getter
        ''' gives the same StrongTypingException translation with this table's name in the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                ' The cell value is unboxed on each call. A stored Integer such as 1 is returned
                ' as 1, while DBNull falls to the Catch.
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names table sp_EodPriceCheckBND, which tells apart failures from
                    ' the two similarly shaped row classes when both are read in the same pass.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodPriceCheckBND' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Message behaves as in the sibling row class: DBNull surfaces as StrongTypingException,
        ''' so test IsMessageNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodPriceCheckBND.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodPriceCheckBND' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodPriceCheckBND.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This returns True when PassFlag holds DBNull. Checking it first avoids paying for the
        ''' exception path in the getter when nulls are expected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckBND.PassFlagColumn)
        End Function
        
        ''' <summary>
        ''' This stores DBNull in PassFlag. Afterwards the typed PassFlag getter throws until a new
        ''' Integer is assigned through the setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablesp_EodPriceCheckBND.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A string-typed check cannot stand in for this test: the Message getter throws on DBNull
        ''' instead of returning Nothing, so this method is the only non-throwing way to detect a
        ''' missing message through the typed surface.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodPriceCheckBND.MessageColumn)
        End Function
        
        ''' <summary>
        ''' This clears Message to DBNull through the row indexer, so any constraint on the column,
        ''' such as AllowDBNull being False, is enforced at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            Me(Me.tablesp_EodPriceCheckBND.MessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is held so every property can reach the column object it reads from and
        ''' writes to.
        ''' </summary>
        Private tablepLorvoVexPositionMstHstSelectPerfAttrData As pLorvoVexPositionMstHstSelectPerfAttrDataDataTable
        
        ''' <summary>
        ''' Rows of this table are created only by the table's DataRowBuilder, since the constructor
        ''' is Friend; that builder guarantees Me.Table is the matching typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If Me.Table were some other DataTable type, this cast would throw during
            ' construction, before any property could be used.
            Me.tablepLorvoVexPositionMstHstSelectPerfAttrData = CType(Me.Table,pLorvoVexPositionMstHstSelectPerfAttrDataDataTable)
        End Sub
        
        ''' <summary>
        ''' None of this class's properties wrap InvalidCastException or offer IsNull helpers, so
        ''' any DBNull cell in this table makes its getter throw InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                ' qMasterFlag is unboxed as Integer; with Option Strict Off, a boxed numeric of
                ' another type is converted at run time instead of failing the cast.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HistoryDate comes back as a Visual Basic Date, that is System.DateTime, and the
        ''' conversion keeps whatever Kind and time part the cell holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                ' A DBNull HistoryDate has no typed fallback here; the cast throws
                ' InvalidCastException, so callers must guard with DataRow.IsNull when the column
                ' can be empty.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String columns in this class return the cell unchanged. An empty string stays empty, and
        ''' only DBNull makes the cast throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qProductType is passed through as stored; this class does not trim or change case, so
        ''' comparisons depend on the exact stored text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate follows the same Date conversion as HistoryDate; date arithmetic between
        ''' the two yields a TimeSpan that includes any time parts stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueDate is read independently of HistoryDate; the row does not check that the
        ''' dates agree, and any such rule is left to callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityDate uses the same non-null Date access, so a position without a stored maturity
        ''' cannot be read through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode is a plain string column; writing Nothing through the setter goes to the
        ''' DataRow indexer, and the column's settings decide how that is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode here is independent of qStockCode in sp_EodPriceCheckBNDRow; the two classes
        ''' share the name but not the table or any link between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParcelID is a string, so an identifier with leading zeros keeps them, unlike a numeric
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps base-10 values exact, so a value such as 0.1 round-trips without the
        ''' binary rounding a Double would add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostSC and CostFC are separate columns; this row does not convert one into the other,
        ''' and neither setter updates the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CostSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CostFC is read as Decimal on each access; assigning through the setter changes only this
        ''' cell, not any derived column such as DevCostFC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DevCostFC is stored as its own column and is not computed here, so it stays whatever the
        ''' cell holds until it is assigned explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DevCostFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Status is free text as far as this row knows; any set of allowed values is not enforced
        ''' by this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.StatusColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue and BookValue1Int are separate Decimal cells; neither property derives one
        ''' from the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BookValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BookValue1Int is declared Decimal despite its name, so fractional values are kept and
        ''' not rounded to an integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BookValue1IntColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueSC is read exactly as stored, as Decimal; any rounding to a currency
        ''' precision must be done by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueFC is a stored value, not one computed from MarketValueSC and ExchgRate, so
        ''' changing ExchgRate leaves it unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RefMarketValueFC lives beside MarketValueFC as a separate cell; comparing the two is up
        ''' to callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RefMarketValueFCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastMarketValue is a plain Decimal cell with no link to MarketValueDate or the other
        ''' market value columns in this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LastMarketValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExchgRate is a Double, unlike the Decimal amounts. Multiplying it by a Decimal needs a
        ''' conversion that Option Strict Off makes implicit, and it can add binary rounding, such
        ''' as 0.1 stored as an inexact binary fraction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                ' DBNull cannot be unboxed to Double, so a missing rate raises
                ' InvalidCastException here instead of yielding NaN or 0.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExchgRateColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsStock is stored, not computed from cost and market value columns in this
        ''' row, so it keeps whatever the source wrote into the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsStock is typed String although it sits among numeric gain columns; reading it
        ''' gives text, and numeric use needs an explicit parse by callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                ' No parsing or validation happens on read, so text that is not a number passes
                ' through unchanged.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRGainsStock pairs with DRGainsStock as another String column; this property does not
        ''' check that the two are consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsStockColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnrealisedGainsExchg is a stored Decimal cell, independent of ExchgRate and of
        ''' UnrealisedGainsStock in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRGainsExchg is text like DRGainsStock, so the same rule applies: callers must parse it
        ''' before any arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRGainsExchg is the matching String column; an empty string and DBNull stay distinct,
        ''' and only DBNull makes the getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsExchgColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TIncome is read as stored. The T-prefixed columns are separate cells and are not sums
        ''' computed by this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TIncome() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TIncomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TRealisedGain and TRealisedGainFX are independent Decimal columns; setting one does not
        ''' adjust the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGain() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TRealisedGainFX follows the same non-null Decimal access, so a missing value surfaces as
        ''' InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRealisedGainFX() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainFXColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TRealisedGainFXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TUnrealisedGainsStock is distinct from UnrealisedGainsStock; both are stored cells, and
        ''' this row keeps no relation between them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsStock() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TUnrealisedGainsStockColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TUnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TUnrealisedGainsExchg mirrors TUnrealisedGainsStock for the exchange column; assigning
        ''' it touches only its own cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUnrealisedGainsExchg() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TUnrealisedGainsExchgColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TUnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValGains is a stored Decimal cell; no method here derives it from the gain or income
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValGainsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CheckValReturn is a Double, so comparing it with a Decimal column needs a conversion and
        ''' can show small floating-point differences.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CheckValReturnColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ratio is read as Double without any range check, so values outside zero to one, negative
        ''' values and non-finite Doubles pass through if stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceCurr is a Double read straight from the cell; unlike the Decimal amount columns, it
        ''' carries binary floating-point precision.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM is a Double stored on the row and not computed from price or date columns
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValueYTM is the last column accessor; like the rest of this class it has no null helper,
        ''' so DBNull must be checked with DataRow.IsNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ValueYTMColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
