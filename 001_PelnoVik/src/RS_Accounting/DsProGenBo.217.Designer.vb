Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAAPHMTempTrnRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtStockCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.ExtStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.ExtStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExtUFV() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAPHMTempTrn.ExtUFVColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAPHMTempTrn.ExtUFVColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LorvoVexNavTwrrHstRow
        Inherits Global.System.Data.DataRow
        
        Private tableLorvoVexNavTwrrHst As LorvoVexNavTwrrHstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLorvoVexNavTwrrHst = CType(Me.Table,LorvoVexNavTwrrHstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastValueDate() As Date
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.LastValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.LastValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.NAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccMV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.AccMVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.AccMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Capital() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.CapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.CapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IncomeWDL() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.IncomeWDLColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.IncomeWDLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LVNAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.LVNAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.LVNAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LVCapital() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.LVCapitalColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.LVCapitalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TWRR() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.TWRRColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.TWRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetTWRR() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.NetTWRRColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.NetTWRRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TWRRPrice() As Double
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.TWRRPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.TWRRPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expenses() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.ExpensesColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.ExpensesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImpExp() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.ImpExpColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.ImpExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EAV() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.EAVColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.EAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EVG() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.EVGColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.EVGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EAVLst() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexNavTwrrHst.EAVLstColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexNavTwrrHst.EAVLstColumn) = value
            End Set
        End Property
        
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
    Partial Public Class spUpdateTrnDefLCDNCDMatDateRow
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
    Partial Public Class sp_BoHoldingCheckRow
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
        
    End Class
    
End Class
End Namespace
