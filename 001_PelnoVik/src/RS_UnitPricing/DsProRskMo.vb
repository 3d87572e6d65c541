Namespace RS_UnitPricing

    '''<summary>
    '''Typed DataSet DsProRskMo (risk monitoring: approvals, breaches, limit delegations and working transactions): the tables the services pass, with the columns that the program reads by name.
    '''</summary>
    Partial Public Class DsProRskMo
        Inherits Global.System.Data.DataSet

        Partial Public Class FoDORDAVIOApprovalTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOApprovalTrnRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "FoDORDAVIOApprovalTrn"
                Me.Columns.Add("qApprovalID", GetType(String))
                Me.Columns.Add("qEventTrxID", GetType(String))
                Me.Columns.Add("ComplianceAssetClass", GetType(String))
                Me.Columns.Add("TradeDate", GetType(Date))
                Me.Columns.Add("qFundCode", GetType(String))
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("NetProceed", GetType(Decimal))
                Me.Columns.Add("ApprovedTime", GetType(Date))
                Me.Columns.Add("ApprovedBy", GetType(String))
                Me.Columns.Add("Remark", GetType(String))
                Me.Columns.Add("ReversalFlag", GetType(Short))
                Me.Columns.Add("KeyInDate", GetType(Date))
                Me.Columns.Add("KeyInBy", GetType(String))
            End Sub


            Default Public ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOApprovalTrnRow
                Get
                    Return CType(Me.Rows(index), FoDORDAVIOApprovalTrnRow)
                End Get
            End Property

            Public Function NewFoDORDAVIOApprovalTrnRow() As FoDORDAVIOApprovalTrnRow
                Return CType(Me.NewRow, FoDORDAVIOApprovalTrnRow)
            End Function

            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoDORDAVIOApprovalTrnDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoDORDAVIOApprovalTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoDORDAVIOApprovalTrnRow)
            End Function
        End Class

        Partial Public Class FoDORDAVIOApprovalTrnRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qApprovalID() As String
                Get
                    Return CType(Me("qApprovalID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qApprovalID") = value
                End Set
            End Property

            Public Property qEventTrxID() As String
                Get
                    Return CType(Me("qEventTrxID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qEventTrxID") = value
                End Set
            End Property

            Public Property ComplianceAssetClass() As String
                Get
                    Return CType(Me("ComplianceAssetClass"), String)
                End Get
                Set(ByVal value As String)
                    Me("ComplianceAssetClass") = value
                End Set
            End Property

            Public Property TradeDate() As Date
                Get
                    Return CType(Me("TradeDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TradeDate") = value
                End Set
            End Property

            Public Property qFundCode() As String
                Get
                    Return CType(Me("qFundCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qFundCode") = value
                End Set
            End Property

            Public Property qStockCode() As String
                Get
                    Return CType(Me("qStockCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qStockCode") = value
                End Set
            End Property

            Public Property NetProceed() As Decimal
                Get
                    Return CType(Me("NetProceed"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("NetProceed") = value
                End Set
            End Property

            Public Property ApprovedTime() As Date
                Get
                    Return CType(Me("ApprovedTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ApprovedTime") = value
                End Set
            End Property

            Public Property ApprovedBy() As String
                Get
                    Return CType(Me("ApprovedBy"), String)
                End Get
                Set(ByVal value As String)
                    Me("ApprovedBy") = value
                End Set
            End Property

            Public Property Remark() As String
                Get
                    Return CType(Me("Remark"), String)
                End Get
                Set(ByVal value As String)
                    Me("Remark") = value
                End Set
            End Property

            Public Property ReversalFlag() As Short
                Get
                    Return CType(Me("ReversalFlag"), Short)
                End Get
                Set(ByVal value As Short)
                    Me("ReversalFlag") = value
                End Set
            End Property

            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("KeyInDate") = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me("KeyInBy"), String)
                End Get
                Set(ByVal value As String)
                    Me("KeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class FoDORDAVIOTradingLostTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDORDAVIOTradingLostTrnRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "FoDORDAVIOTradingLostTrn"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoDORDAVIOTradingLostTrnDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoDORDAVIOTradingLostTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoDORDAVIOTradingLostTrnRow)
            End Function
        End Class

        Partial Public Class FoDORDAVIOTradingLostTrnRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class FoTempWorkingTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoTempWorkingTrnRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "FoTempWorkingTrn"
            End Sub


            Default Public ReadOnly Property Item(ByVal index As Integer) As FoTempWorkingTrnRow
                Get
                    Return CType(Me.Rows(index), FoTempWorkingTrnRow)
                End Get
            End Property

            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoTempWorkingTrnDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoTempWorkingTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoTempWorkingTrnRow)
            End Function
        End Class

        Partial Public Class FoTempWorkingTrnRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class _FoDORDAVIOBreachAprTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of _FoDORDAVIOBreachAprTrnRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "_FoDORDAVIOBreachAprTrn"
                Me.Columns.Add("qBreachID", GetType(String))
                Me.Columns.Add("TradeDate", GetType(Date))
                Me.Columns.Add("qFundCode", GetType(String))
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("qProductType", GetType(String))
                Me.Columns.Add("BreachType", GetType(String))
                Me.Columns.Add("Price", GetType(Double))
                Me.Columns.Add("ExchangeRate", GetType(Double))
                Me.Columns.Add("FaceValue", GetType(Decimal))
                Me.Columns.Add("ApprovalFlag", GetType(String))
                Me.Columns.Add("Remarks", GetType(String))
                Me.Columns.Add("ApprovedTime", GetType(Date))
                Me.Columns.Add("ApprovedBy", GetType(String))
                Me.Columns.Add("KeyInDate", GetType(Date))
                Me.Columns.Add("KeyInBy", GetType(String))
            End Sub


            Public Function New_FoDORDAVIOBreachAprTrnRow() As _FoDORDAVIOBreachAprTrnRow
                Return CType(Me.NewRow, _FoDORDAVIOBreachAprTrnRow)
            End Function

            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _FoDORDAVIOBreachAprTrnDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _FoDORDAVIOBreachAprTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_FoDORDAVIOBreachAprTrnRow)
            End Function
        End Class

        Partial Public Class _FoDORDAVIOBreachAprTrnRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qBreachID() As String
                Get
                    Return CType(Me("qBreachID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qBreachID") = value
                End Set
            End Property

            Public Property TradeDate() As Date
                Get
                    Return CType(Me("TradeDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TradeDate") = value
                End Set
            End Property

            Public Property qFundCode() As String
                Get
                    Return CType(Me("qFundCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qFundCode") = value
                End Set
            End Property

            Public Property qStockCode() As String
                Get
                    Return CType(Me("qStockCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qStockCode") = value
                End Set
            End Property

            Public Property qProductType() As String
                Get
                    Return CType(Me("qProductType"), String)
                End Get
                Set(ByVal value As String)
                    Me("qProductType") = value
                End Set
            End Property

            Public Property BreachType() As String
                Get
                    Return CType(Me("BreachType"), String)
                End Get
                Set(ByVal value As String)
                    Me("BreachType") = value
                End Set
            End Property

            Public Property Price() As Double
                Get
                    Return CType(Me("Price"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("Price") = value
                End Set
            End Property

            Public Property ExchangeRate() As Double
                Get
                    Return CType(Me("ExchangeRate"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("ExchangeRate") = value
                End Set
            End Property

            Public Property FaceValue() As Decimal
                Get
                    Return CType(Me("FaceValue"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("FaceValue") = value
                End Set
            End Property

            Public Property ApprovalFlag() As String
                Get
                    Return CType(Me("ApprovalFlag"), String)
                End Get
                Set(ByVal value As String)
                    Me("ApprovalFlag") = value
                End Set
            End Property

            Public Property Remarks() As String
                Get
                    Return CType(Me("Remarks"), String)
                End Get
                Set(ByVal value As String)
                    Me("Remarks") = value
                End Set
            End Property

            Public Property ApprovedTime() As Date
                Get
                    Return CType(Me("ApprovedTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("ApprovedTime") = value
                End Set
            End Property

            Public Property ApprovedBy() As String
                Get
                    Return CType(Me("ApprovedBy"), String)
                End Get
                Set(ByVal value As String)
                    Me("ApprovedBy") = value
                End Set
            End Property

            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("KeyInDate") = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me("KeyInBy"), String)
                End Get
                Set(ByVal value As String)
                    Me("KeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class _FoDORDAVIOBreachDetailTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of _FoDORDAVIOBreachDetailTrnRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "_FoDORDAVIOBreachDetailTrn"
                Me.Columns.Add("qBreachID", GetType(String))
                Me.Columns.Add("LimitType", GetType(String))
                Me.Columns.Add("Attribute", GetType(String))
                Me.Columns.Add("qFundCode", GetType(String))
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("RuleMax", GetType(Double))
                Me.Columns.Add("OrderUsed", GetType(Double))
                Me.Columns.Add("KeyInDate", GetType(Date))
                Me.Columns.Add("KeyInBy", GetType(String))
            End Sub


            Public Function New_FoDORDAVIOBreachDetailTrnRow() As _FoDORDAVIOBreachDetailTrnRow
                Return CType(Me.NewRow, _FoDORDAVIOBreachDetailTrnRow)
            End Function

            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _FoDORDAVIOBreachDetailTrnDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _FoDORDAVIOBreachDetailTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_FoDORDAVIOBreachDetailTrnRow)
            End Function
        End Class

        Partial Public Class _FoDORDAVIOBreachDetailTrnRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qBreachID() As String
                Get
                    Return CType(Me("qBreachID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qBreachID") = value
                End Set
            End Property

            Public Property LimitType() As String
                Get
                    Return CType(Me("LimitType"), String)
                End Get
                Set(ByVal value As String)
                    Me("LimitType") = value
                End Set
            End Property

            Public Property Attribute() As String
                Get
                    Return CType(Me("Attribute"), String)
                End Get
                Set(ByVal value As String)
                    Me("Attribute") = value
                End Set
            End Property

            Public Property qFundCode() As String
                Get
                    Return CType(Me("qFundCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qFundCode") = value
                End Set
            End Property

            Public Property qStockCode() As String
                Get
                    Return CType(Me("qStockCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qStockCode") = value
                End Set
            End Property

            Public Property RuleMax() As Double
                Get
                    Return CType(Me("RuleMax"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("RuleMax") = value
                End Set
            End Property

            Public Property OrderUsed() As Double
                Get
                    Return CType(Me("OrderUsed"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("OrderUsed") = value
                End Set
            End Property

            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("KeyInDate") = value
                End Set
            End Property

            Public Property KeyInBy() As String
                Get
                    Return CType(Me("KeyInBy"), String)
                End Get
                Set(ByVal value As String)
                    Me("KeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class _Limit_DelegationHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_DelegationHstRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "_Limit_DelegationHst"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _Limit_DelegationHstDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _Limit_DelegationHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_Limit_DelegationHstRow)
            End Function
        End Class

        Partial Public Class _Limit_DelegationHstRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class _Limit_DelegationHst_UserDataTable
            Inherits Global.System.Data.TypedTableBase(Of _Limit_DelegationHst_UserRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "_Limit_DelegationHst_User"
                Me.Columns.Add("qCompanyID", GetType(String))
                Me.Columns.Add("DelegationAmt", GetType(Decimal))
            End Sub


            Default Public ReadOnly Property Item(ByVal index As Integer) As _Limit_DelegationHst_UserRow
                Get
                    Return CType(Me.Rows(index), _Limit_DelegationHst_UserRow)
                End Get
            End Property

            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New _Limit_DelegationHst_UserDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _Limit_DelegationHst_UserRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_Limit_DelegationHst_UserRow)
            End Function
        End Class

        Partial Public Class _Limit_DelegationHst_UserRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qCompanyID() As String
                Get
                    Return CType(Me("qCompanyID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qCompanyID") = value
                End Set
            End Property

            Public Property DelegationAmt() As Decimal
                Get
                    Return CType(Me("DelegationAmt"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("DelegationAmt") = value
                End Set
            End Property
        End Class

        Partial Public Class sp_GetTranMVCheckDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetTranMVCheckRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "sp_GetTranMVCheck"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetTranMVCheckDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetTranMVCheckRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetTranMVCheckRow)
            End Function
        End Class

        Partial Public Class sp_GetTranMVCheckRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class sp_LimitEngineDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_LimitEngineRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "sp_LimitEngine"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_LimitEngineDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_LimitEngineRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_LimitEngineRow)
            End Function
        End Class

        Partial Public Class sp_LimitEngineRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
