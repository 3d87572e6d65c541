Option Strict Off
Option Explicit On

Namespace RS_DrabeTix
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_tmpUTFDailyIncomeDistTrnGetDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalDistribution() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.TotalDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.TotalDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividendEqualization() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.DividendEqualizationColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.DividendEqualizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableIncome() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.TaxableIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.TaxableIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalTaxation() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.LocalTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.LocalTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignTaxation() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.ForeignTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.ForeignTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonAllowableExp() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.NonAllowableExpColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.NonAllowableExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonTaxableInc() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.NonTaxableIncColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.NonTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxAmt() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.WTHTaxAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.WTHTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetDistAmount() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.NetDistAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.NetDistAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistMethod() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.DistMethodColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.DistMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnEventTrxID() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qTrnEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qTrnEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFEventID() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qUTFEventIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qUTFEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.StatusColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.RemarksColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'sp_tmpUTFDailyIncomeDistTrnGetData' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.FundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FoUTFLoaddataorderRow
        Inherits Global.System.Data.DataRow
        
        Private tableFoUTFLoaddataorder As FoUTFLoaddataorderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFoUTFLoaddataorder = CType(Me.Table,FoUTFLoaddataorderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.FundNameColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.NetInvAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.TranUnitColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.TranUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.StockNameColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CPName() As String
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.CPNameColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.CPNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrnDesc() As String
            Get
                Return CType(Me(Me.tableFoUTFLoaddataorder.TrnDescColumn),String)
            End Get
            Set
                Me(Me.tableFoUTFLoaddataorder.TrnDescColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class spUpdateUTFOrderIDByTrnIDRow
        Inherits Global.System.Data.DataRow
        
        Private tablespUpdateUTFOrderIDByTrnID As spUpdateUTFOrderIDByTrnIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespUpdateUTFOrderIDByTrnID = CType(Me.Table,spUpdateUTFOrderIDByTrnIDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUpdateUTFOrderIDByTrnID.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'spUpdateUTFOrderIDByTrnID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUpdateUTFOrderIDByTrnID.MessageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMessageNull() As Boolean
            Return Me.IsNull(Me.tablespUpdateUTFOrderIDByTrnID.MessageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMessageNull()
            Me(Me.tablespUpdateUTFOrderIDByTrnID.MessageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spUTFMatchingProcessRow
        Inherits Global.System.Data.DataRow
        
        Private tablespUTFMatchingProcess As spUTFMatchingProcessDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablespUTFMatchingProcess = CType(Me.Table,spUTFMatchingProcessDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFTrnID() As String
            Get
                Return CType(Me(Me.tablespUTFMatchingProcess.qUTFTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.qUTFTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.TradeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.TradeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.ValueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ValueDate' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.ValueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.SettleDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.SettleDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.qCPCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.qCPCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.qAgentCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.qTrnCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.qTrnCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranUnit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.TranUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranUnit' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.TranUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.GrossProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossProceed' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.GrossProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetProceed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.NetProceedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetProceed' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.NetProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetInvAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.NetInvAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetInvAmt' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.NetInvAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpfrontRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tablespUTFMatchingProcess.UpfrontRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UpfrontRate' in table 'spUTFMatchingProcess' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespUTFMatchingProcess.UpfrontRateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
