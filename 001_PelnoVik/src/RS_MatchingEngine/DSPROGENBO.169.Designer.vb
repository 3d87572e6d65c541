Option Strict Off
Option Explicit On

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexNavTwrrHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexNavTwrrHst As LorvoVexNavTwrrHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EAVTWRRPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.EAVTWRRPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.EAVTWRRPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.BAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BVG() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.BVGColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.BVGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BAVLst() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVLstColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.BAVLstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BAVTWRRPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVTWRRPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.BAVTWRRPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.CAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CVG() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.CVGColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.CVGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAVLst() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVLstColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.CAVLstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAVTWRRPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVTWRRPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.CAVTWRRPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.DAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DVG() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.DVGColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.DVGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DAVLst() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVLstColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.DAVLstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DAVTWRRPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVTWRRPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.DAVTWRRPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetTWRRPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.NetTWRRPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.NetTWRRPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.KeyInByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spUpdateTrnDefLCDNCDMatDateRow
        Inherits Global.System.Data.DataRow
        
        Private tablespUpdateTrnDefLCDNCDMatDate As spUpdateTrnDefLCDNCDMatDateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespUpdateTrnDefLCDNCDMatDate = CType(Me.Table,spUpdateTrnDefLCDNCDMatDateDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_BoHoldingCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_BoHoldingCheck As sp_BoHoldingCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_BoHoldingCheck = CType(Me.Table,sp_BoHoldingCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoHoldingCheck.FundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_BoHoldingCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoHoldingCheck.FundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFUnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurUnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoHoldingCheck.BFCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BFCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoHoldingCheck.BFCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoHoldingCheck.CurCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoHoldingCheck.CurCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoHoldingCheck.TranCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoHoldingCheck.TranCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Check() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_BoHoldingCheck.CheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Check' in table 'sp_BoHoldingCheck' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_BoHoldingCheck.CheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.FundCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            Me(Me.tablesp_BoHoldingCheck.FundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFUnitFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFUnitFaceValueNull()
            Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurUnitFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurUnitFaceValueNull()
            Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranUnitFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranUnitFaceValueNull()
            Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFCostNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.BFCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFCostNull()
            Me(Me.tablesp_BoHoldingCheck.BFCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurCostNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.CurCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurCostNull()
            Me(Me.tablesp_BoHoldingCheck.CurCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTranCostNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.TranCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTranCostNull()
            Me(Me.tablesp_BoHoldingCheck.TranCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCheckNull() As Boolean
            Return Me.IsNull(Me.tablesp_BoHoldingCheck.CheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCheckNull()
            Me(Me.tablesp_BoHoldingCheck.CheckColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tablepv_LorvoVexPositionTrnSelectUnSettleTrn As pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn = CType(Me.Table,pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn),String)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'pv_LorvoVexPositionTrnSelectUnSettleTrn' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
