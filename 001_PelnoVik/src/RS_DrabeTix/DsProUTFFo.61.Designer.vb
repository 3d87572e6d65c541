Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetUTFOrderByFundHouseNTradeDtRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EPFFlag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFFlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EPFFlag' in table 'sp_GetUTFOrderByFundHouseNTradeDt' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StatusDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StatusDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StatusDesc' in table 'sp_GetUTFOrderByFundHouseNTradeDt' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StatusDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupingFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupingFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupingFlag' in table 'sp_GetUTFOrderByFundHouseNTradeDt' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupingFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qGroupEmailID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qGroupEmailIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qGroupEmailIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GroupBy() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupByColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mode() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ModeColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AgentName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.AgentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgentName' in table 'sp_GetUTFOrderByFundHouseNTradeDt' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.AgentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SwitchTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SwitchTypeDesc' in table 'sp_GetUTFOrderByFundHouseNTradeDt'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qCompanyIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qCompanyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IntraSwitchPairHolidayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairHolidayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IntraSwitchPairHolidayDate' in table 'sp_GetUTFOrderByFundH"& _ 
                            "ouseNTradeDt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairHolidayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFProcessGrpID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFProcessGrpIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qUTFProcessGrpID' in table 'sp_GetUTFOrderByFundHouseNTradeDt"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFProcessGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginalUTFProcessGrpID() As String
            Get
                Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OriginalUTFProcessGrpIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.OriginalUTFProcessGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PairUTFProcessGrpID() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PairUTFProcessGrpIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PairUTFProcessGrpID' in table 'sp_GetUTFOrderByFundHouseNTra"& _ 
                            "deDt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PairUTFProcessGrpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplyCutOffFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ApplyCutOffFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplyCutOffFlag' in table 'sp_GetUTFOrderByFundHouseNTradeDt"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ApplyCutOffFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CutOffTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutOffTime' in table 'sp_GetUTFOrderByFundHouseNTradeDt' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CutOffConfiguredFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffConfiguredFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutOffConfiguredFlag' in table 'sp_GetUTFOrderByFundHouseNTra"& _ 
                            "deDt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffConfiguredFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CutOffDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutOffDateTime' in table 'sp_GetUTFOrderByFundHouseNTradeDt'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AfterCutOffFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.AfterCutOffFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AfterCutOffFlag' in table 'sp_GetUTFOrderByFundHouseNTradeDt"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.AfterCutOffFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultSelectFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DefaultSelectFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultSelectFlag' in table 'sp_GetUTFOrderByFundHouseNTrade"& _ 
                            "Dt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.DefaultSelectFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CutOffStatusDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffStatusDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CutOffStatusDesc' in table 'sp_GetUTFOrderByFundHouseNTradeDt"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffStatusDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrentHoldingNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CurrentHoldingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrentHoldingNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CurrentHoldingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHolidayDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.HolidayDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHolidayDateNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.HolidayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInterSwitchFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InterSwitchFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInterSwitchFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.InterSwitchFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntraSwitchPairCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntraSwitchPairCodeNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntraSwitchPairNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntraSwitchPairNameNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrnDescNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TrnDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrnDescNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.TrnDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRSFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRSFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PRSFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEPFFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEPFFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.EPFFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStatusDescNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StatusDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStatusDescNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.StatusDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGroupingFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupingFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGroupingFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.GroupingFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAgentNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.AgentNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAgentNameNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.AgentNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSwitchTypeDescNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSwitchTypeDescNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.SwitchTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIntraSwitchPairHolidayDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairHolidayDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIntraSwitchPairHolidayDateNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.IntraSwitchPairHolidayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqUTFProcessGrpIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFProcessGrpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqUTFProcessGrpIDNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.qUTFProcessGrpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPairUTFProcessGrpIDNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PairUTFProcessGrpIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPairUTFProcessGrpIDNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.PairUTFProcessGrpIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsApplyCutOffFlagNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ApplyCutOffFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetApplyCutOffFlagNull()
            Me(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.ApplyCutOffFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCutOffTimeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetUTFOrderByFundHouseNTradeDt.CutOffTimeColumn)
        End Function
        
    End Class
    
End Class
End Namespace
