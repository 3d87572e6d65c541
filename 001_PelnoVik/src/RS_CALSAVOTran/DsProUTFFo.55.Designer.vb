Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet

    Partial Public Class pGetUTFSetDateRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PayDate() As Date
            Get
                Try
                    Return CType(Me(Me.tablepGetUTFSetDate.PayDateColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'pGetUTFSetDate' is DBNull.", e)
                End Try
            End Get
            Set(value As Date)
                Me(Me.tablepGetUTFSetDate.PayDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPayDateNull() As Boolean
            Return Me.IsNull(Me.tablepGetUTFSetDate.PayDateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPayDateNull()
            Me(Me.tablepGetUTFSetDate.PayDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetUnitTransferByDateNGroupIDRow
        Inherits Global.System.Data.DataRow

        Private tablesp_GetUnitTransferByDateNGroupID As sp_GetUnitTransferByDateNGroupIDDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_GetUnitTransferByDateNGroupID = CType(Me.Table, sp_GetUnitTransferByDateNGroupIDDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Edit() As String
            Get
                Try
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.EditColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edit' in table 'sp_GetUnitTransferByDateNGroupID' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.EditColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ID() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.IDColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property StockCode() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.StockCodeColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.StockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FundFrom() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundFromColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundFromColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FundTo() As String
            Get
                Try
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundToColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundTo' in table 'sp_GetUnitTransferByDateNGroupID' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AgentFrom() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentFromColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentFromColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property AgentTo() As String
            Get
                Try
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentToColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentTo' in table 'sp_GetUnitTransferByDateNGroupID' is DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentToColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.TradeDateColumn), Date)
            End Get
            Set(value As Date)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.TradeDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.ValueDateColumn), Date)
            End Get
            Set(value As Date)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.ValueDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Units() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.UnitsColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Units' in table 'sp_GetUnitTransferByDateNGroupID' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.UnitsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Amount() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.AmountColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'sp_GetUnitTransferByDateNGroupID' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.AmountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Uploaded() As String
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.UploadedColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.UploadedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ExcludeCost() As Boolean
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.ExcludeCostColumn), Boolean)
            End Get
            Set(value As Boolean)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.ExcludeCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property FullTransfer() As Boolean
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.FullTransferColumn), Boolean)
            End Get
            Set(value As Boolean)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.FullTransferColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property TransferFee() As Decimal
            Get
                Return CType(Me(Me.tablesp_GetUnitTransferByDateNGroupID.TransferFeeColumn), Decimal)
            End Get
            Set(value As Decimal)
                Me(Me.tablesp_GetUnitTransferByDateNGroupID.TransferFeeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsEditNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.EditColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetEditNull()
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.EditColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsFundToNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.FundToColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetFundToNull()
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.FundToColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAgentToNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.AgentToColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAgentToNull()
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.AgentToColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsUnitsNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.UnitsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetUnitsNull()
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.UnitsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUnitTransferByDateNGroupID.AmountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAmountNull()
            Me(Me.tablesp_GetUnitTransferByDateNGroupID.AmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class aaUTFIncomeDistMethodCalsavoRow
        Inherits Global.System.Data.DataRow

        Private tableaaUTFIncomeDistMethodCalsavo As aaUTFIncomeDistMethodCalsavoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableaaUTFIncomeDistMethodCalsavo = CType(Me.Table, aaUTFIncomeDistMethodCalsavoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.qFundCodeColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.qFundCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.qStockCodeColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.qStockCodeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DistMethod() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.DistMethodColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.DistMethodColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.KeyInDateColumn), Date)
            End Get
            Set(value As Date)
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.KeyInDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableaaUTFIncomeDistMethodCalsavo.KeyInByColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableaaUTFIncomeDistMethodCalsavo.KeyInByColumn) = value
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spUTFTrnProcessRow
        Inherits Global.System.Data.DataRow

        Private tablespUTFTrnProcess As spUTFTrnProcessDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespUTFTrnProcess = CType(Me.Table, spUTFTrnProcessDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablespUTFTrnProcess.qUTFTrnIDColumn), String)
            End Get
            Set(value As String)
                Me(Me.tablespUTFTrnProcess.qUTFTrnIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qUploadID() As String
            Get
                Try
                    Return CType(Me(Me.tablespUTFTrnProcess.qUploadIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qUploadID' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablespUTFTrnProcess.qUploadIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Msg() As String
            Get
                Try
                    Return CType(Me(Me.tablespUTFTrnProcess.MsgColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msg' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablespUTFTrnProcess.MsgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ErrMsg() As String
            Get
                Try
                    Return CType(Me(Me.tablespUTFTrnProcess.ErrMsgColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrMsg' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablespUTFTrnProcess.ErrMsgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property PassFlag() As Integer
            Get
                Try
                    Return CType(Me(Me.tablespUTFTrnProcess.PassFlagColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tablespUTFTrnProcess.PassFlagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qMasterID() As String
            Get
                Try
                    Return CType(Me(Me.tablespUTFTrnProcess.qMasterIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablespUTFTrnProcess.qMasterIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qEventID() As String
            Get
                Try
                    Return CType(Me(Me.tablespUTFTrnProcess.qEventIDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEventID' in table 'spUTFTrnProcess' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tablespUTFTrnProcess.qEventIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsqUploadIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.qUploadIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetqUploadIDNull()
            Me(Me.tablespUTFTrnProcess.qUploadIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMsgNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.MsgColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMsgNull()
            Me(Me.tablespUTFTrnProcess.MsgColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsErrMsgNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.ErrMsgColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetErrMsgNull()
            Me(Me.tablespUTFTrnProcess.ErrMsgColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsPassFlagNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.PassFlagColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetPassFlagNull()
            Me(Me.tablespUTFTrnProcess.PassFlagColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.qMasterIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetqMasterIDNull()
            Me(Me.tablespUTFTrnProcess.qMasterIDColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsqEventIDNull() As Boolean
            Return Me.IsNull(Me.tablespUTFTrnProcess.qEventIDColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetqEventIDNull()
            Me(Me.tablespUTFTrnProcess.qEventIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoUTFProcessSequenceCalsavoRow
        Inherits Global.System.Data.DataRow

        Private tableBoUTFProcessSequenceCalsavo As BoUTFProcessSequenceCalsavoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoUTFProcessSequenceCalsavo = CType(Me.Table, BoUTFProcessSequenceCalsavoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property qScriptID() As String
            Get
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.qScriptIDColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableBoUTFProcessSequenceCalsavo.qScriptIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.DescriptionColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableBoUTFProcessSequenceCalsavo.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property RootScript() As String
            Get
                Return CType(Me(Me.tableBoUTFProcessSequenceCalsavo.RootScriptColumn), String)
            End Get
            Set(value As String)
                Me(Me.tableBoUTFProcessSequenceCalsavo.RootScriptColumn) = value
            End Set
        End Property
    End Class
End Class
End Namespace
