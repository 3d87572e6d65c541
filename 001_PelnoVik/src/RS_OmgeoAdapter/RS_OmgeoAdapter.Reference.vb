' Strongly typed row accessors for three result tables of DsProGenBo, each property reading or
' writing one cell through the DataRow indexer. The cell is addressed by a DataColumn object that
' the row's typed table holds, and the boxed value is converted with CType to the property's
' declared type. Columns that can hold DBNull get an IsXNull/SetXNull pair, and their getters turn
' the InvalidCastException raised by converting DBNull into a StrongTypingException that names the
' column and table, so callers should test IsXNull before reading. Getters without that Try
' surface the plain InvalidCastException on DBNull. The row constructors shown cast Me.Table once
' and store the typed table in a field that every accessor of that row shares. Option Strict Off
' lets these CType calls and the assignments into the Object indexer compile as late-bound
' conversions that are checked only at run time.
Option Strict Off
Option Explicit On


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' KeyInDate getter has no Try, so a DBNull cell fails with the raw
            ''' InvalidCastException from the Date conversion rather than a StrongTypingException;
            ''' reading is only valid when the cell holds a date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.KeyInDateColumn),Date)
                End Get
                Set
                    ' Writing through the row indexer hands the value to the DataColumn, which
                    ' converts and validates it against the column's DataType; on an attached
                    ' Unchanged row this also moves RowState to Modified and raises the table's
                    ' ColumnChanging and ColumnChanged events.
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy is read unguarded. An empty string is a real value here, while a DBNull cell
            ''' throws InvalidCastException from the String conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundName follows the same unguarded String pattern as KeyInBy: any non-null cell
            ''' text is returned as stored, with no trimming or formatting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundName() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FundNameColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FundNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName is an unguarded String accessor; the getter and setter both address the
            ''' cell through the same cached DataColumn, so renaming the column in the table only
            ''' affects this code through that column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StockNameColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCurrency holds the currency as plain text; nothing here checks its length or
            ''' format, so whatever the setter stores is what the getter returns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StockCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UTFlag is converted to Short at run time. A cell holding Int16 value 1 comes back as
            ''' 1S, and a DBNull cell throws InvalidCastException because this getter has no guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UTFlag() As Short
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.UTFlagColumn),Short)
                End Get
                Set
                    ' The Short assigned here is boxed into the indexer, and the column converts
                    ' it to its own DataType if that differs.
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.UTFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FundCurrency is an unguarded String accessor, read and written like StockCurrency
            ''' but through its own column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCurrency() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FundCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FundCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRate may hold DBNull: the Try catches the InvalidCastException from converting
            ''' DBNull to Double and rethrows it as StrongTypingException, keeping the original as
            ''' the inner exception. For example, after SetExchgRateNull, IsExchgRateNull returns
            ''' True and this getter throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The column and table names are fixed text in the message, so renaming
                        ' either leaves the message stale; the & only splits the long literal
                        ' across lines.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ExchgRate' in table 'pv_LorvoVexPositionTrnSelectUnSettle"& _ 
                                "Trn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Double can never carry DBNull, so this setter always stores a number;
                    ' clearing the cell goes through SetExchgRateNull instead.
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FCProceed is read as Decimal, which keeps decimal digits exactly (1234.56 stays
            ''' 1234.56) where a Double could not; a DBNull cell is reported as
            ''' StrongTypingException through the same Try pattern as ExchgRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FCProceed() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FCProceedColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FCProceed' in table 'pv_LorvoVexPositionTrnSelectUnSettle"& _ 
                                "Trn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Decimal stores a value; to mark the proceeds as absent, call
                    ' SetFCProceedNull rather than writing zero, since zero is a valid amount that
                    ' IsFCProceedNull reports as not null.
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FCProceedColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CapProcDate is an unguarded Date accessor; a DBNull cell throws InvalidCastException
            ''' from the conversion itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CapProcDate() As Date
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CapProcDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.CapProcDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull tests the cell for DBNull through the column object, so it works
            ''' without triggering the typed getter's conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTradeDateNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTradeDateNull()
                ' Convert.DBNull is the same singleton as DBNull.Value; after this write,
                ' IsTradeDateNull returns True.
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Call this before reading ExchgRate to avoid the StrongTypingException thrown on a
            ''' DBNull cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExchgRateNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExchgRateNull()
                ' Stores DBNull in the ExchgRate cell; like any indexer write, it marks an
                ' Unchanged attached row as Modified.
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ExchgRateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for FCProceed: True means the getter would throw, False means it returns a
            ''' Decimal, which may be zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFCProceedNull() As Boolean
                Return Me.IsNull(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FCProceedColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFCProceedNull()
                ' Clears FCProceed to DBNull, the only way to express a missing amount, since the
                ' typed setter takes a non-nullable Decimal.
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.FCProceedColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spFOAAATrnBatchProcessEQTAvgRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed table that owns this row, set once in the constructor; every accessor below
            ''' reaches its DataColumn objects through it instead of casting Me.Table on each call.
            ''' </summary>
            Private tablespFOAAATrnBatchProcessEQTAvg As spFOAAATrnBatchProcessEQTAvgDataTable
            
            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, which DataTable supplies when
            ''' it creates rows, so new rows come from the table's NewRow path rather than from
            ''' direct construction outside this assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Caching the cast result here means a row built from any other table fails at
                ' construction with InvalidCastException rather than later in an accessor.
                Me.tablespFOAAATrnBatchProcessEQTAvg = CType(Me.Table,spFOAAATrnBatchProcessEQTAvgDataTable)
            End Sub
            
            ''' <summary>
            ''' qTempTrnID has no Try, so a DBNull cell raises the conversion's InvalidCastException
            ''' directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTempTrnID() As String
                Get
                    Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qTempTrnIDColumn),String)
                End Get
                Set
                    Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qTempTrnIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qUploadID may be DBNull; check IsqUploadIDNull first, otherwise the getter rethrows
            ''' the cast failure as StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qUploadID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qUploadIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' As with the other guarded getters, the column and table names in this
                        ' message are literal text and must be edited by hand if either is
                        ' renamed.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qUploadID' in table 'spFOAAATrnBatchProcessEQTAvg' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qUploadIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Msg is a nullable String column: a DBNull cell produces StrongTypingException, while
            ''' an empty string is returned as is.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Msg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.MsgColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Msg' in table 'spFOAAATrnBatchProcessEQTAvg' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnBatchProcessEQTAvg.MsgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ErrMsg follows the same guarded pattern as Msg; IsErrMsgNull distinguishes "no error
            ''' text" (DBNull) from an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ErrMsg() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.ErrMsgColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ErrMsg' in table 'spFOAAATrnBatchProcessEQTAvg' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnBatchProcessEQTAvg.ErrMsgColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PassFlag is converted to Integer at run time; a DBNull cell throws
            ''' StrongTypingException, so test IsPassFlagNull before comparing the flag to any
            ''' number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.PassFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'spFOAAATrnBatchProcessEQTAvg' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer is boxed and handed to the column, which converts it to the
                    ' column's DataType when that type differs.
                    Me(Me.tablespFOAAATrnBatchProcessEQTAvg.PassFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID may be DBNull and is guarded like qUploadID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qMasterIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'spFOAAATrnBatchProcessEQTAvg' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qMasterIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqUploadIDNull() As Boolean
                ' True when qUploadID holds DBNull, in which case the qUploadID getter would
                ' throw.
                Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.qUploadIDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqUploadIDNull()
                ' Stores DBNull in qUploadID; afterwards IsqUploadIDNull returns True.
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qUploadIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMsgNull() As Boolean
                ' Tests Msg for DBNull without calling the throwing getter.
                Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.MsgColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMsgNull()
                ' Clears Msg to DBNull, which differs from assigning an empty string through the
                ' setter.
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.MsgColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsErrMsgNull() As Boolean
                ' Tests ErrMsg for DBNull; False means the getter returns a String, possibly
                ' empty.
                Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.ErrMsgColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetErrMsgNull()
                ' Clears ErrMsg to DBNull through the cached column object.
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.ErrMsgColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                ' Tests PassFlag for DBNull; only when this returns False is the Integer getter
                ' safe to call without an exception.
                Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.PassFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                ' Stores DBNull in PassFlag, so the flag reads as absent rather than as any
                ' Integer value such as 0.
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.PassFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                ' Tests qMasterID for DBNull before the guarded getter is used.
                Return Me.IsNull(Me.tablespFOAAATrnBatchProcessEQTAvg.qMasterIDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                ' Clears qMasterID to DBNull; like every indexer write here, it runs the table's
                ' column change events.
                Me(Me.tablespFOAAATrnBatchProcessEQTAvg.qMasterIDColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_BBG_ZALRORENTranCshRow
            Inherits Global.System.Data.DataRow
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor attaches the row to the table that issued rb, which is what
                ' makes Me.Table available on the next line.
                MyBase.New(rb)
                ' The cast ties this row class to sp_BBG_ZALRORENTranCshDataTable. A builder from any
                ' other table fails here.
                Me.tablesp_BBG_ZALRORENTranCsh = CType(Me.Table,sp_BBG_ZALRORENTranCshDataTable)
            End Sub
            
            ''' <summary>
            ''' OPERATION_TYPE is a guarded String: DBNull in the cell becomes StrongTypingException
            ''' rather than Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property OPERATION_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'OPERATION_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.OPERATION_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PP_NUMBER is held as text, so leading zeros or other non-numeric characters are kept
            ''' exactly as stored.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PP_NUMBER() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PP_NUMBER' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.PP_NUMBERColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TICKER is a guarded String accessor; a DBNull cell throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TICKER() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TICKER' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.TICKERColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PROGRAM_TYPE is a guarded String accessor; the value is returned as stored, with no
            ''' mapping to any enumeration.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PROGRAM_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PROGRAM_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.PROGRAM_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' COUPON converts the cell to Double; a DBNull cell throws StrongTypingException
            ''' wrapping the InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property COUPON() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'COUPON' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPONColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MATURITY_DATE has no Try, so a DBNull cell surfaces as the raw InvalidCastException
            ''' from the Date conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MATURITY_DATE() As Date
                Get
                    Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.MATURITY_DATEColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.MATURITY_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CURRENCY is a guarded String accessor using the same pattern as OPERATION_TYPE.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CURRENCY() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CURRENCY' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.CURRENCYColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SERIES converts to Long at run time; a stored Int64 of 3 comes back as 3L, and a
            ''' DBNull cell throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SERIES() As Long
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn),Long)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SERIES' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.SERIESColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PERM_RULE is a guarded String accessor; its text is passed through unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PERM_RULE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PERM_RULE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.PERM_RULEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' COUPON_FREQUENCY is typed as String, so any frequency code comes back as text, not
            ''' as a count or period.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property COUPON_FREQUENCY() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'COUPON_FREQUENCY' in table 'sp_BBG_ZALRORENTranCsh' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.COUPON_FREQUENCYColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FIRST_COUPON_DATE is typed as String, not Date: the getter returns the stored text
            ''' without parsing, so any date arithmetic needs an explicit conversion by the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FIRST_COUPON_DATE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FIRST_COUPON_DATE' in table 'sp_BBG_ZALRORENTranCsh' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.FIRST_COUPON_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DELIVERY_TYPE is a guarded String accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DELIVERY_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVERY_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.DELIVERY_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' USER_DEFINED_ID is a guarded String accessor; DBNull in the cell throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property USER_DEFINED_ID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'USER_DEFINED_ID' in table 'sp_BBG_ZALRORENTranCsh' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.USER_DEFINED_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SETTLE_TYPE converts to Integer at run time; a DBNull cell throws
            ''' StrongTypingException, and a stored Int32 of 2 returns 2.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SETTLE_TYPE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SETTLE_TYPE' in table 'sp_BBG_ZALRORENTranCsh' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Integer is boxed into the indexer and converted by the column if its
                    ' DataType differs.
                    Me(Me.tablesp_BBG_ZALRORENTranCsh.SETTLE_TYPEColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
