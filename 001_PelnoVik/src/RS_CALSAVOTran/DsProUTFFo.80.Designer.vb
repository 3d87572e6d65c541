Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetCommisionChargesRateRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_GetCommisionChargesRate As sp_GetCommisionChargesRateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpfrontAmountNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.UpfrontAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpfrontAmountNull()
            Me(Me.tablesp_GetCommisionChargesRate.UpfrontAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpfrontRateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.UpfrontRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpfrontRateNull()
            Me(Me.tablesp_GetCommisionChargesRate.UpfrontRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommAmountNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.CommAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommAmountNull()
            Me(Me.tablesp_GetCommisionChargesRate.CommAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommRateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.CommRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommRateNull()
            Me(Me.tablesp_GetCommisionChargesRate.CommRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsChargeCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.ChargeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetChargeCodeNull()
            Me(Me.tablesp_GetCommisionChargesRate.ChargeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCpgUpfrontAmtNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.CpgUpfrontAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCpgUpfrontAmtNull()
            Me(Me.tablesp_GetCommisionChargesRate.CpgUpfrontAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCpfUpfrontRateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.CpfUpfrontRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCpfUpfrontRateNull()
            Me(Me.tablesp_GetCommisionChargesRate.CpfUpfrontRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCpgCommAmtNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.CpgCommAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCpgCommAmtNull()
            Me(Me.tablesp_GetCommisionChargesRate.CpgCommAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCpgCommRateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.CpgCommRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCpgCommRateNull()
            Me(Me.tablesp_GetCommisionChargesRate.CpgCommRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRedeemRateNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.RedeemRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRedeemRateNull()
            Me(Me.tablesp_GetCommisionChargesRate.RedeemRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRedeemFeeAmtNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.RedeemFeeAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRedeemFeeAmtNull()
            Me(Me.tablesp_GetCommisionChargesRate.RedeemFeeAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSwitchFeeNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.SwitchFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSwitchFeeNull()
            Me(Me.tablesp_GetCommisionChargesRate.SwitchFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssErrMsgNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.sErrMsgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsErrMsgNull()
            Me(Me.tablesp_GetCommisionChargesRate.sErrMsgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUpfrontTaxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.UpfrontTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUpfrontTaxNull()
            Me(Me.tablesp_GetCommisionChargesRate.UpfrontTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCommTaxNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetCommisionChargesRate.CommTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCommTaxNull()
            Me(Me.tablesp_GetCommisionChargesRate.CommTaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tmpUTFDailyIncomeWithFundNameRow
        Inherits Global.System.Data.DataRow
        
        Private tabletmpUTFDailyIncomeWithFundName As tmpUTFDailyIncomeWithFundNameDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletmpUTFDailyIncomeWithFundName = CType(Me.Table,tmpUTFDailyIncomeWithFundNameDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDistTrnID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.qDistTrnIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.qDistTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFIDEventID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.qFIDEventIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.qFIDEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.ExDateColumn),Date)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.ExDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.UnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalDistribution() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.TotalDistributionColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.TotalDistributionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DividendEqualization() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.DividendEqualizationColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.DividendEqualizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxableIncome() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.TaxableIncomeColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.TaxableIncomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocalTaxation() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.LocalTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.LocalTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignTaxation() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.ForeignTaxationColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.ForeignTaxationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonAllowableExp() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.NonAllowableExpColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.NonAllowableExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NonTaxableInc() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.NonTaxableIncColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.NonTaxableIncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WTHTaxAmt() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.WTHTaxAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.WTHTaxAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NetDistAmount() As Decimal
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.NetDistAmountColumn),Decimal)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.NetDistAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistMethod() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.DistMethodColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.DistMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnEventTrxID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.qTrnEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.qTrnEventTrxIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qUTFEventID() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.qUTFEventIDColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.qUTFEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.StatusColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.RemarksColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletmpUTFDailyIncomeWithFundName.FundNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundName' in table 'tmpUTFDailyIncomeWithFundName' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletmpUTFDailyIncomeWithFundName.FundNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundNameNull() As Boolean
            Return Me.IsNull(Me.tabletmpUTFDailyIncomeWithFundName.FundNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundNameNull()
            Me(Me.tabletmpUTFDailyIncomeWithFundName.FundNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_tmpUTFDailyIncomeDistTrnGetDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablesp_tmpUTFDailyIncomeDistTrnGetData As sp_tmpUTFDailyIncomeDistTrnGetDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_tmpUTFDailyIncomeDistTrnGetData = CType(Me.Table,sp_tmpUTFDailyIncomeDistTrnGetDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDistTrnID() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qDistTrnIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qDistTrnIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFIDEventID() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qFIDEventIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qFIDEventIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExDate() As Date
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.ExDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.ExDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Units() As Decimal
            Get
                Return CType(Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.UnitsColumn),Decimal)
            End Get
            Set
                Me(Me.tablesp_tmpUTFDailyIncomeDistTrnGetData.UnitsColumn) = value
            End Set
        End Property
        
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
    End Class
    
End Class
End Namespace
