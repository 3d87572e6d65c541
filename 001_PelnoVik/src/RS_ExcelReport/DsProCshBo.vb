Namespace RS_ExcelReport
    
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    Partial Public Class DsProCshBo
        Inherits Global.System.Data.DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class aaDORDAVIOCashFlowTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOCashFlowTrnRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOCashFlowTrn"
                Me.InitClass
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOCashFlowTrnRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOCashFlowTrnRow)
                End Get
            End Property
            
            Private Sub InitClass()
                Me.Columns.Add("qCshID", GetType(String))
                Me.Columns.Add("qTranID", GetType(String))
                Me.Columns.Add("qFundCode", GetType(String))
                Me.Columns.Add("qTrnCode", GetType(String))
                Me.Columns.Add("StockCurrency", GetType(String))
                Me.Columns.Add("AmountSC", GetType(Double))
                Me.Columns.Add("Type", GetType(String))
                Me.Columns.Add("SettlementLegFlag", GetType(Integer))
            End Sub
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOCashFlowTrnRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOCashFlowTrnRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class aaDORDAVIOCashFlowTrnRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
            
            Public Property qCshID() As String
                Get
                    Return CType(Me("qCshID"),String)
                End Get
                Set
                    Me("qCshID") = value
                End Set
            End Property
            
            Public Property qTranID() As String
                Get
                    Return CType(Me("qTranID"),String)
                End Get
                Set
                    Me("qTranID") = value
                End Set
            End Property
            
            Public Property qFundCode() As String
                Get
                    Return CType(Me("qFundCode"),String)
                End Get
                Set
                    Me("qFundCode") = value
                End Set
            End Property
            
            Public Property qTrnCode() As String
                Get
                    Return CType(Me("qTrnCode"),String)
                End Get
                Set
                    Me("qTrnCode") = value
                End Set
            End Property
            
            Public Property StockCurrency() As String
                Get
                    Return CType(Me("StockCurrency"),String)
                End Get
                Set
                    Me("StockCurrency") = value
                End Set
            End Property
            
            Public Property AmountSC() As Double
                Get
                    Return CType(Me("AmountSC"),Double)
                End Get
                Set
                    Me("AmountSC") = value
                End Set
            End Property
            
            Public Property Type() As String
                Get
                    Return CType(Me("Type"),String)
                End Get
                Set
                    Me("Type") = value
                End Set
            End Property
            
            Public Property SettlementLegFlag() As Integer
                Get
                    Return CType(Me("SettlementLegFlag"),Integer)
                End Get
                Set
                    Me("SettlementLegFlag") = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class BoCshCollateralMstTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoCshCollateralMstTrnRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "BoCshCollateralMstTrn"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoCshCollateralMstTrnRow
                Get
                    Return CType(Me.Rows(index),BoCshCollateralMstTrnRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoCshCollateralMstTrnRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoCshCollateralMstTrnRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BoCshCollateralMstTrnRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class BoCshFacilityTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoCshFacilityTrnRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "BoCshFacilityTrn"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoCshFacilityTrnRow
                Get
                    Return CType(Me.Rows(index),BoCshFacilityTrnRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New BoCshFacilityTrnRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(BoCshFacilityTrnRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class BoCshFacilityTrnRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class LorvoVexCashReservationTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexCashReservationTrnRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexCashReservationTrn"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexCashReservationTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexCashReservationTrnRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexCashReservationTrnRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexCashReservationTrnRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexCashReservationTrnRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class LorvoVexPositionMstHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionMstHstRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexPositionMstHst"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionMstHstRow
                Get
                    Return CType(Me.Rows(index),LorvoVexPositionMstHstRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexPositionMstHstRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexPositionMstHstRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexPositionMstHstRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class LorvoVexPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionTrnRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexPositionTrn"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexPositionTrnRow
                Get
                    Return CType(Me.Rows(index),LorvoVexPositionTrnRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexPositionTrnRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexPositionTrnRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class LorvoVexPositionTrnRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoCshDownloadAllSettledMaturityTransactionDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoCshDownloadAllSettledMaturityTransactionRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoCshDownloadAllSettledMaturityTransaction"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoCshDownloadAllSettledMaturityTransactionRow
                Get
                    Return CType(Me.Rows(index),pBoCshDownloadAllSettledMaturityTransactionRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoCshDownloadAllSettledMaturityTransactionRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoCshDownloadAllSettledMaturityTransactionRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pBoCshDownloadAllSettledMaturityTransactionRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoCshDownloadMaturityDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoCshDownloadMaturityRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoCshDownloadMaturity"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoCshDownloadMaturityRow
                Get
                    Return CType(Me.Rows(index),pBoCshDownloadMaturityRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoCshDownloadMaturityRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoCshDownloadMaturityRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pBoCshDownloadMaturityRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoCshDownloadOmnibusMaturityDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoCshDownloadOmnibusMaturityRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoCshDownloadOmnibusMaturity"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoCshDownloadOmnibusMaturityRow
                Get
                    Return CType(Me.Rows(index),pBoCshDownloadOmnibusMaturityRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoCshDownloadOmnibusMaturityRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoCshDownloadOmnibusMaturityRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pBoCshDownloadOmnibusMaturityRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoCshOmnibusFundsSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoCshOmnibusFundsSelectRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoCshOmnibusFundsSelect"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoCshOmnibusFundsSelectRow
                Get
                    Return CType(Me.Rows(index),pBoCshOmnibusFundsSelectRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoCshOmnibusFundsSelectRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoCshOmnibusFundsSelectRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pBoCshOmnibusFundsSelectRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pBoCshOmnibusGroupSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBoCshOmnibusGroupSelectRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pBoCshOmnibusGroupSelect"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pBoCshOmnibusGroupSelectRow
                Get
                    Return CType(Me.Rows(index),pBoCshOmnibusGroupSelectRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBoCshOmnibusGroupSelectRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBoCshOmnibusGroupSelectRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pBoCshOmnibusGroupSelectRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class pCshGetRepoMaturityByPaymentEntityDataTable
            Inherits Global.System.Data.TypedTableBase(Of pCshGetRepoMaturityByPaymentEntityRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "pCshGetRepoMaturityByPaymentEntity"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As pCshGetRepoMaturityByPaymentEntityRow
                Get
                    Return CType(Me.Rows(index),pCshGetRepoMaturityByPaymentEntityRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pCshGetRepoMaturityByPaymentEntityRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pCshGetRepoMaturityByPaymentEntityRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pCshGetRepoMaturityByPaymentEntityRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_CalcBankChargesDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_CalcBankChargesRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_CalcBankCharges"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_CalcBankChargesRow
                Get
                    Return CType(Me.Rows(index),sp_CalcBankChargesRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_CalcBankChargesRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_CalcBankChargesRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_CalcBankChargesRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_GenGlobalLimitDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GenGlobalLimitRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GenGlobalLimit"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GenGlobalLimitRow
                Get
                    Return CType(Me.Rows(index),sp_GenGlobalLimitRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GenGlobalLimitRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GenGlobalLimitRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GenGlobalLimitRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class sp_GetReverseRepoBondViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetReverseRepoBondViewRow)
            
            Public Sub New()
                MyBase.New
                Me.TableName = "sp_GetReverseRepoBondView"
            End Sub
            
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetReverseRepoBondViewRow
                Get
                    Return CType(Me.Rows(index),sp_GetReverseRepoBondViewRow)
                End Get
            End Property
            
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetReverseRepoBondViewRow(builder)
            End Function
            
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetReverseRepoBondViewRow)
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetReverseRepoBondViewRow
            Inherits Global.System.Data.DataRow
            
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
