Option Strict Off
Option Explicit On

Imports System

Namespace RS_JALVIVIK
Partial Public Class DsProGenUp
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pBoAAAUPricingTrnSelectByCompanyByStateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTRevChargeBFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTRevChargeBFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOvrBrokerageFeeNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrBrokerageFeeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOvrBrokerageFeeNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrBrokerageFeeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthCharges3Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthCharges3Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUMCharges1Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AUMCharges1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUMCharges1Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AUMCharges1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUMCharges2Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AUMCharges2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUMCharges2Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AUMCharges2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOvrOthCharges3Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrOthCharges3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOvrOthCharges3Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrOthCharges3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOvrAUMCharges1Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrAUMCharges1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOvrAUMCharges1Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrAUMCharges1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOvrAUMCharges2Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrAUMCharges2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOvrAUMCharges2Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OvrAUMCharges2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTOthCharges3Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTOthCharges3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTOthCharges3Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTOthCharges3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTAUMCharges1Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTAUMCharges1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTAUMCharges1Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTAUMCharges1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTAUMCharges2Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTAUMCharges2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTAUMCharges2Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTAUMCharges2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTFlagOthCharges3Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTFlagOthCharges3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTFlagOthCharges3Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTFlagOthCharges3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTFlagAUMCharges1Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTFlagAUMCharges1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTFlagAUMCharges1Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTFlagAUMCharges1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGSTFlagAUMCharges2Null() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTFlagAUMCharges2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGSTFlagAUMCharges2Null()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.GSTFlagAUMCharges2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOthCharges3BFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges3BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOthCharges3BFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.OthCharges3BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUMCharges1BFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AUMCharges1BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUMCharges1BFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AUMCharges1BFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAUMCharges2BFNull() As Boolean
            Return Me.IsNull(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AUMCharges2BFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAUMCharges2BFNull()
            Me(Me.tablepBoAAAUPricingTrnSelectByCompanyByState.AUMCharges2BFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BoAAAUPricingTrnRow
        Inherits Global.System.Data.DataRow
        
        Private tableBoAAAUPricingTrn As BoAAAUPricingTrnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBoAAAUPricingTrn = CType(Me.Table,BoAAAUPricingTrnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.qValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.qValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastValDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.LastValDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.LastValDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Frequency() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FrequencyColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FrequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BuyPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BuyPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BuyPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SellPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SellPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SellPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ValPriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ValPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPriceBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ValPriceBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ValPriceBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValPriceB4Dist() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ValPriceB4DistColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ValPriceB4DistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossPerfFeePrice() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.GrossPerfFeePriceColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.GrossPerfFeePriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWM() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HWMColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HWMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HWMDate() As Date
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.HWMDateColumn),Date)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.HWMDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecReturn() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenchReturn() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.BenchReturnColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.BenchReturnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChange() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PriceChangeColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PriceChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceChangeChk() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.PriceChangeChkColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.PriceChangeChkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGainBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CshFXNGainBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CshFXNGainBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshFXNGain() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CshFXNGainColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CshFXNGainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TranPnL() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.TranPnLColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.TranPnLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGains() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.UnrealisedGainsColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.UnrealisedGainsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAVBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.NAVBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.NAVBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ManJournal() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.ManJournalColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.ManJournalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZero() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckZeroColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValueTran() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.FaceValueTranColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.FaceValueTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostBF() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostBFColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostBFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCost() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SecCostTran() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.SecCostTranColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.SecCostTranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckZeroAll() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckZeroAllColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckZeroAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckTB() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckTBColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBS() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckBSColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBFTB() As Decimal
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckBFTBColumn),Decimal)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckBFTBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckVal() As Integer
            Get
                Return CType(Me(Me.tableBoAAAUPricingTrn.CheckValColumn),Integer)
            End Get
            Set
                Me(Me.tableBoAAAUPricingTrn.CheckValColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
