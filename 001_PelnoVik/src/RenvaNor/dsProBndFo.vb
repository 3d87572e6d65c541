Namespace RenvaNor

    '''<summary>
    '''Typed DataSet dsProBndFo (front-office bond positions and views): the tables the services pass, with the columns that the program reads by name.
    '''</summary>
    Partial Public Class dsProBndFo
        Inherits Global.System.Data.DataSet

        Partial Public Class FoBndFundViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoBndFundViewRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "FoBndFundView"
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("StockName", GetType(String))
                Me.Columns.Add("qAssetClass", GetType(String))
                Me.Columns.Add("BndBuyTrnID", GetType(String))
                Me.Columns.Add("FaceValue", GetType(Decimal))
                Me.Columns.Add("Cost", GetType(Decimal))
                Me.Columns.Add("AccInt", GetType(Decimal))
                Me.Columns.Add("Price", GetType(Double))
                Me.Columns.Add("Yield", GetType(Double))
                Me.Columns.Add("ExchgRateSF", GetType(Double))
                Me.Columns.Add("MaturityDate", GetType(Date))
                Me.Columns.Add("Tenor", GetType(Integer))
                Me.Columns.Add("PVBP", GetType(Double))
                Me.Columns.Add("qKLSESector", GetType(Short))
                Me.Columns.Add("qIntSector", GetType(Short))
                Me.Columns.Add("StockCurrency", GetType(String))
                Me.Columns.Add("SectorName", GetType(String))
            End Sub


            Default Public ReadOnly Property Item(ByVal index As Integer) As FoBndFundViewRow
                Get
                    Return CType(Me.Rows(index), FoBndFundViewRow)
                End Get
            End Property

            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoBndFundViewDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoBndFundViewRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoBndFundViewRow)
            End Function
        End Class

        Partial Public Class FoBndFundViewRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qStockCode() As String
                Get
                    Return CType(Me("qStockCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qStockCode") = value
                End Set
            End Property

            Public Property StockName() As String
                Get
                    Return CType(Me("StockName"), String)
                End Get
                Set(ByVal value As String)
                    Me("StockName") = value
                End Set
            End Property

            Public Property qAssetClass() As String
                Get
                    Return CType(Me("qAssetClass"), String)
                End Get
                Set(ByVal value As String)
                    Me("qAssetClass") = value
                End Set
            End Property

            Public Property BndBuyTrnID() As String
                Get
                    Return CType(Me("BndBuyTrnID"), String)
                End Get
                Set(ByVal value As String)
                    Me("BndBuyTrnID") = value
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

            Public Property Cost() As Decimal
                Get
                    Return CType(Me("Cost"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("Cost") = value
                End Set
            End Property

            Public Property AccInt() As Decimal
                Get
                    Return CType(Me("AccInt"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("AccInt") = value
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

            Public Property Yield() As Double
                Get
                    Return CType(Me("Yield"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("Yield") = value
                End Set
            End Property

            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me("ExchgRateSF"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("ExchgRateSF") = value
                End Set
            End Property

            Public Property MaturityDate() As Date
                Get
                    Return CType(Me("MaturityDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("MaturityDate") = value
                End Set
            End Property

            Public Property Tenor() As Integer
                Get
                    Return CType(Me("Tenor"), Integer)
                End Get
                Set(ByVal value As Integer)
                    Me("Tenor") = value
                End Set
            End Property

            Public Property PVBP() As Double
                Get
                    Return CType(Me("PVBP"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("PVBP") = value
                End Set
            End Property

            Public Property qKLSESector() As Short
                Get
                    Return CType(Me("qKLSESector"), Short)
                End Get
                Set(ByVal value As Short)
                    Me("qKLSESector") = value
                End Set
            End Property

            Public Property qIntSector() As Short
                Get
                    Return CType(Me("qIntSector"), Short)
                End Get
                Set(ByVal value As Short)
                    Me("qIntSector") = value
                End Set
            End Property

            Public Property StockCurrency() As String
                Get
                    Return CType(Me("StockCurrency"), String)
                End Get
                Set(ByVal value As String)
                    Me("StockCurrency") = value
                End Set
            End Property

            Public Property SectorName() As String
                Get
                    Return CType(Me("SectorName"), String)
                End Get
                Set(ByVal value As String)
                    Me("SectorName") = value
                End Set
            End Property
        End Class

        Partial Public Class FoBndPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoBndPositionTrnRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "FoBndPositionTrn"
                Me.Columns.Add("qBndTrnID", GetType(String))
                Me.Columns.Add("qTrnCode", GetType(String))
                Me.Columns.Add("qFundCode", GetType(String))
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("TradeDate", GetType(Date))
                Me.Columns.Add("OrderQty", GetType(Decimal))
                Me.Columns.Add("OrderPrice", GetType(Double))
                Me.Columns.Add("Proceed", GetType(Decimal))
                Me.Columns.Add("qCPCode", GetType(String))
                Me.Columns.Add("DealerKeyInBy", GetType(String))
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoBndPositionTrnDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoBndPositionTrnRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoBndPositionTrnRow)
            End Function
        End Class

        Partial Public Class FoBndPositionTrnRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property qBndTrnID() As String
                Get
                    Return CType(Me("qBndTrnID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qBndTrnID") = value
                End Set
            End Property

            Public Property qTrnCode() As String
                Get
                    Return CType(Me("qTrnCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qTrnCode") = value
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

            Public Property TradeDate() As Date
                Get
                    Return CType(Me("TradeDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TradeDate") = value
                End Set
            End Property

            Public Property OrderQty() As Decimal
                Get
                    Return CType(Me("OrderQty"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("OrderQty") = value
                End Set
            End Property

            Public Property OrderPrice() As Double
                Get
                    Return CType(Me("OrderPrice"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("OrderPrice") = value
                End Set
            End Property

            Public Property Proceed() As Decimal
                Get
                    Return CType(Me("Proceed"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("Proceed") = value
                End Set
            End Property

            Public Property qCPCode() As String
                Get
                    Return CType(Me("qCPCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qCPCode") = value
                End Set
            End Property

            Public Property DealerKeyInBy() As String
                Get
                    Return CType(Me("DealerKeyInBy"), String)
                End Get
                Set(ByVal value As String)
                    Me("DealerKeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class FoBndStockViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoBndStockViewRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "FoBndStockView"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoBndStockViewDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoBndStockViewRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoBndStockViewRow)
            End Function
        End Class

        Partial Public Class FoBndStockViewRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class LorvoVexPositionMstHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexPositionMstHstRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "LorvoVexPositionMstHst"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New LorvoVexPositionMstHstDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New LorvoVexPositionMstHstRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(LorvoVexPositionMstHstRow)
            End Function
        End Class

        Partial Public Class LorvoVexPositionMstHstRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pBondTransactionsDynamicDataTable
            Inherits Global.System.Data.TypedTableBase(Of pBondTransactionsDynamicRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "pBondTransactionsDynamic"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pBondTransactionsDynamicDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pBondTransactionsDynamicRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pBondTransactionsDynamicRow)
            End Function
        End Class

        Partial Public Class pBondTransactionsDynamicRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvFoBndPositionTrnSelectUploadedTrnWithHoldingRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "pvFoBndPositionTrnSelectUploadedTrnWithHolding"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pvFoBndPositionTrnSelectUploadedTrnWithHoldingDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pvFoBndPositionTrnSelectUploadedTrnWithHoldingRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pvFoBndPositionTrnSelectUploadedTrnWithHoldingRow)
            End Function
        End Class

        Partial Public Class pvFoBndPositionTrnSelectUploadedTrnWithHoldingRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class sp_RPTVBndConfirmationLetterDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RPTVBndConfirmationLetterRow)

            Public Sub New()
                MyBase.New()
                Me.TableName = "sp_RPTVBndConfirmationLetter"
            End Sub


            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_RPTVBndConfirmationLetterDataTable()
            End Function

            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RPTVBndConfirmationLetterRow(builder)
            End Function

            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RPTVBndConfirmationLetterRow)
            End Function
        End Class

        Partial Public Class sp_RPTVBndConfirmationLetterRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class
    End Class
End Namespace
