' Declares strongly typed row classes nested in the DsProGenBo dataset, each giving named, typed
' access to the columns of its owning table. Every property reads or writes the underlying DataRow
' through its indexer, keyed by a DataColumn object exposed by the matching typed table, and
' converts the stored Object to the declared type with Visual Basic's runtime conversion. A
' DataRowBuilder can only come from a DataTable, so rows are obtained from their table rather than
' constructed freely. The constructors shown cache that table in a typed field, and every accessor
' then uses that field. Columns that may hold DBNull have an Is...Null test and a Set...Null
' writer, and their getters turn a failed cast into a StrongTypingException, so callers must test
' before reading.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_GarleNo
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionTrnGetFWDTrnListRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads the NCD column as a Date. The getter has no DBNull guard, so a row whose NCD is
        ''' DBNull raises InvalidCastException straight from CType rather than a
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.NCDColumn),Date)
            End Get
            Set
                ' Writing through the indexer lets the DataRow store the value under the column's
                ' DataType and raise its column-changing and column-changed events. It also moves
                ' an Unchanged row to Modified once the implicit edit commits.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String accessor. CType on a boxed number returns its text, for example a
        ''' stored 42 reads back as "42", while a stored DBNull throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the ParcelID pattern. Callers that may meet DBNull in this column can test
        ''' Me.IsNull on SellParcelIDColumn before reading, because the getter does not catch the
        ''' failed cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellParcelID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SellParcelIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.SellParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses Visual Basic's Object-to-Integer conversion, so a differently typed numeric value
        ''' is converted rather than rejected. For example, a boxed Decimal 2.5 reads as 2 because
        ''' the conversion rounds half to even, and a value beyond the Integer range raises
        ''' OverflowException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshRollOverFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CshRollOverFlagColumn),Integer)
            End Get
            Set
                ' The Integer is boxed and handed to the indexer. A DBNull cannot be written
                ' through this property, because value is always an Integer.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CshRollOverFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer flag column with the same unguarded conversion as CshRollOverFlag. A DBNull
        ''' stored here makes the getter throw InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortSellStatus() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ShortSellStatusColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ShortSellStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String accessor. Reading fails with InvalidCastException when the stored value is
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.qInvTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded String pattern, so a DBNull value escapes as InvalidCastException rather
        ''' than as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BCCColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.BCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Despite its name, the column is exposed as Integer, so any fractional value held in the
        ''' column is rounded half to even when read. For example, a boxed 3.5 becomes 4 and a boxed
        ''' 2.5 becomes 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshTrnAccruedValuation() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CshTrnAccruedValuationColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.CshTrnAccruedValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read without a null guard, so the caller must know the value is present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelAveFlag() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ParcelAveFlagColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ParcelAveFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String accessor. Its value is returned exactly as stored, with no trimming or
        ''' case change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZeroRatePriceOK() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ZeroRatePriceOKColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ZeroRatePriceOKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads ValMethod with the same unguarded cast. A DBNull value propagates as
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValMethod() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValMethodColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date getter with no DBNull handling. CType to Date of a boxed DateTime returns it
        ''' unchanged, including its time of day.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.DealerKeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.DealerKeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor paired with DealerKeyInDate, with the same unguarded read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DealerKeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.DealerKeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.DealerKeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor with the same contract as DealerKeyInDate: the value must be present
        ''' before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String accessor paired with KeyInDate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the properties above, this getter traps the failed cast. It rethrows the failure
        ''' as a StrongTypingException that names the column and table, and keeps the
        ''' InvalidCastException as InnerException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValCode() As String
            Get
                ' Only the cast sits inside the Try, so an exception raised by the indexer itself
                ' is not rewrapped.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValCodeColumn),String)
                Catch e As InvalidCastException
                    ' The two literals are joined with & across the line continuation into one
                    ' message string.
                    Throw New StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionTrnGetFWDTrnList' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Any String is written as is. Use SetValCodeNull to store DBNull.
                Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Delegates to DataRow.IsNull on the column object. For example, after SetValCodeNull this
        ''' returns True, and reading ValCode would then throw StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsValCodeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetValCodeNull()
            ' Convert.DBNull is DBNull.Value, so after this assignment IsValCodeNull returns True.
            Me(Me.tablepvLorvoVexPositionTrnGetFWDTrnList.ValCodeColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spFOAAATrnProcessMJRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, cached once by the constructor. Each accessor uses
        ''' it to reach its DataColumn without casting Me.Table again.
        ''' </summary>
        Private tablespFOAAATrnProcessMJ As spFOAAATrnProcessMJDataTable
        
        ''' <summary>
        ''' Friend constructor taking the DataRowBuilder that a DataTable passes when it creates a
        ''' row. The builder binds the row to that table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' MyBase.New must run first, because Me.Table is only set once the base DataRow has
            ' been built from rb. The cast below relies on it.
            MyBase.New(rb)
            Me.tablespFOAAATrnProcessMJ = CType(Me.Table,spFOAAATrnProcessMJDataTable)
        End Sub
        
        ''' <summary>
        ''' Only column in this class whose getter has no DBNull guard and no Is/Set null pair, so a
        ''' DBNull here surfaces as a plain InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTempTrnID() As String
            Get
                Return CType(Me(Me.tablespFOAAATrnProcessMJ.qTempTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablespFOAAATrnProcessMJ.qTempTrnIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded getter. A DBNull in qUploadID becomes a StrongTypingException, so call
        ''' IsqUploadIDNull first when the value may be absent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUploadID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnProcessMJ.qUploadIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qUploadID' in table 'spFOAAATrnProcessMJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnProcessMJ.qUploadIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String column. Reading it while IsMsgNull is True throws StrongTypingException
        ''' rather than returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Msg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnProcessMJ.MsgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Msg' in table 'spFOAAATrnProcessMJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnProcessMJ.MsgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded contract as Msg. Test IsErrMsgNull before reading so a missing value is not
        ''' treated as an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ErrMsg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnProcessMJ.ErrMsgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ErrMsg' in table 'spFOAAATrnProcessMJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnProcessMJ.ErrMsgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Integer getter. For example, a stored 1 returns 1, while a stored DBNull makes
        ''' IsPassFlagNull return True and this getter throw StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    ' CType uses Visual Basic's Object-to-Integer conversion. A non-DBNull value
                    ' outside the Integer range raises OverflowException, which the Catch below
                    ' does not intercept.
                    Return CType(Me(Me.tablespFOAAATrnProcessMJ.PassFlagColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PassFlag' in table 'spFOAAATrnProcessMJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnProcessMJ.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter following the qUploadID pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespFOAAATrnProcessMJ.qMasterIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qMasterID' in table 'spFOAAATrnProcessMJ' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespFOAAATrnProcessMJ.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when qUploadID holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqUploadIDNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcessMJ.qUploadIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qUploadID, after which the getter throws until a String is assigned
        ''' again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqUploadIDNull()
            Me(Me.tablespFOAAATrnProcessMJ.qUploadIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with the Msg getter. Check it first when Msg may be DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMsgNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcessMJ.MsgColumn)
        End Function
        
        ''' <summary>
        ''' Clears Msg by storing DBNull rather than an empty string, so IsMsgNull then returns
        ''' True.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMsgNull()
            Me(Me.tablespFOAAATrnProcessMJ.MsgColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when ErrMsg is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsErrMsgNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcessMJ.ErrMsgColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ErrMsg. The change is recorded like any other column write.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetErrMsgNull()
            Me(Me.tablespFOAAATrnProcessMJ.ErrMsgColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Needed before reading PassFlag, because an Integer property cannot represent a missing
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcessMJ.PassFlagColumn)
        End Function
        
        ''' <summary>
        ''' The only way in this class to store DBNull in PassFlag, because the setter takes an
        ''' Integer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPassFlagNull()
            Me(Me.tablespFOAAATrnProcessMJ.PassFlagColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when qMasterID holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablespFOAAATrnProcessMJ.qMasterIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qMasterID so IsqMasterIDNull returns True afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            Me(Me.tablespFOAAATrnProcessMJ.qMasterIDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spXenosFWDMaturityReconRow
        Inherits DataRow
        
        ''' <summary>
        ''' Holds the owning table as set by the constructor. This class declares no property that
        ''' reads it.
        ''' </summary>
        Private tablespXenosFWDMaturityRecon As spXenosFWDMaturityReconDataTable
        
        ''' <summary>
        ''' Within this class only the constructor is declared, so its columns are reached through
        ''' the inherited DataRow indexer by name or by DataColumn.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder belonged to any other kind of
            ' table.
            Me.tablespXenosFWDMaturityRecon = CType(Me.Table,spXenosFWDMaturityReconDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BoAAAPHMTempTrnRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed owning table, cached by the constructor and used by each column property below.
        ''' </summary>
        Private tableBoAAAPHMTempTrn As BoAAAPHMTempTrnDataTable
        
        ''' <summary>
        ''' Same construction sequence as the other rows: the base row is built from the builder,
        ''' and then the table is cast and cached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAPHMTempTrn = CType(Me.Table,BoAAAPHMTempTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded Date getter. A DBNull ValueDate throws InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' External fund code read as a String, without a DBNull guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.ExtFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.ExtFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' External stock code, with the same unguarded String access.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtStockCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.ExtStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.ExtStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String fund code, unguarded like its external counterpart ExtFundCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String stock code, unguarded like ExtStockCode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String code column with no null handling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter using runtime conversion. A boxed Double is converted, but one beyond the
        ''' Decimal range (about 7.9E+28), such as 1E+30, raises OverflowException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtUFV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.ExtUFVColumn),Decimal)
            End Get
            Set
                ' The Decimal is boxed and stored under the column's DataType by the indexer.
                Me(Me.tableBoAAAPHMTempTrn.ExtUFVColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexNavTwrrHstRow
        Inherits DataRow
        
        ''' <summary>
        ''' Friend constructor fed by the owning table's DataRowBuilder. The base row must be built
        ''' before Me.Table can be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException unless the row belongs to a
            ' LorvoVexNavTwrrHstDataTable.
            Me.tableLorvoVexNavTwrrHst = CType(Me.Table,LorvoVexNavTwrrHstDataTable)
        End Sub
        
        ''' <summary>
        ''' Unguarded String getter. A DBNull fund code raises InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date getter without a DBNull guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second Date column alongside ValueDate. It is read with the same unguarded cast.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.LastValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.LastValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter. Runtime conversion accepts other numeric types and raises
        ''' OverflowException for values beyond the Decimal range.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.NAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.NAVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter following the NAV pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.CostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter following the NAV pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccMV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.AccMVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.AccMVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter following the NAV pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Capital() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.CapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.CapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter with no DBNull guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeWDL() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.IncomeWDLColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.IncomeWDLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter following the NAV pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LVNAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.LVNAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.LVNAVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter following the NAV pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LVCapital() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.LVCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.LVCapitalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed as Double, unlike the Decimal columns. If the column stores a Decimal, the
        ''' conversion may round it to the nearest Double, because Double carries only about 15 to
        ''' 17 significant digits.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TWRR() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.TWRRColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.TWRRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double getter with the same conversion and precision behaviour as TWRR.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetTWRR() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.NetTWRRColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.NetTWRRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double getter for the TWRRPrice column. It is read with the same unguarded cast as TWRR.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TWRRPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.TWRRPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.TWRRPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal getter. It follows the same unguarded conversion as the other Decimal columns in
        ''' this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expenses() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.ExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.ExpensesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
