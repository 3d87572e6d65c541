Namespace RS_RadarDerivative

    '''<summary>
    '''Typed DataSet DsProDevFo (front-office derivative orders and fund views): the tables the services pass, with the columns that the program reads by name.
    '''</summary>
    Partial Public Class DsProDevFo
        Inherits Global.System.Data.DataSet

        Partial Public Class FoCurOrderTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoCurOrderTrnRow)

            ''' <summary>
            ''' Builds the schema in code. It names the table and adds 44 columns in a fixed order,
            ''' so qCurTrnID is column 0 and KeyInBy is column 43, and ItemArray values follow that
            ''' order. Each row property below reads and writes its column by the exact string given
            ''' here. If a name changes in one place and not the other, that property fails at run
            ''' time, not at compile time. No DefaultValue is set, so every column of a new row
            ''' starts as DBNull.
            ''' </summary>
            Public Sub New()
                ' MyBase.New must come first so the table and its Columns collection exist before
                ' TableName is set and columns are added below.
                MyBase.New()
                ' TableName is the key for this table in a DataSet's Tables collection and the
                ' element name used when the data is written as XML. Code that finds or reads this
                ' table by name depends on this exact text.
                Me.TableName = "FoCurOrderTrn"
                ' The identifier-like columns from here to qRepresentativeID are typed String. The
                ' table itself imposes no key, uniqueness or MaxLength on them, so duplicate or
                ' empty values are accepted.
                Me.Columns.Add("qCurTrnID", GetType(String))
                Me.Columns.Add("qCurTrnCloseID", GetType(String))
                Me.Columns.Add("qGroupID", GetType(String))
                Me.Columns.Add("qInstructionID", GetType(String))
                Me.Columns.Add("qTrnCode", GetType(String))
                Me.Columns.Add("qFundCode", GetType(String))
                Me.Columns.Add("qProductType", GetType(String))
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("qCPCode", GetType(String))
                Me.Columns.Add("qRepresentativeID", GetType(String))
                ' TradeDate, SettleDate, FixingDate and DEV_MaturityDate are typed Date. A value
                ' assigned through the indexer must convert to a date, and a cell never set stays
                ' DBNull rather than taking a minimum date.
                Me.Columns.Add("TradeDate", GetType(Date))
                Me.Columns.Add("SettleDate", GetType(Date))
                Me.Columns.Add("FixingDate", GetType(Date))
                Me.Columns.Add("DEV_MaturityDate", GetType(Date))
                Me.Columns.Add("CurrencyPair", GetType(String))
                Me.Columns.Add("DEV_HedgeCurr", GetType(String))
                Me.Columns.Add("SettledCurr", GetType(String))
                ' The amount, rate, point and price columns from here to WSProfit are all Decimal,
                ' which keeps decimal digits exact. For example, 0.1 stored and added to 0.2 reads
                ' back as 0.3, with no binary rounding.
                Me.Columns.Add("DEV_FaceValue", GetType(Decimal))
                Me.Columns.Add("BuyWSAmt", GetType(Decimal))
                Me.Columns.Add("BuyRetailAmt", GetType(Decimal))
                Me.Columns.Add("OrderBuyRetailAmt", GetType(Decimal))
                Me.Columns.Add("ExchgRateWS", GetType(Decimal))
                Me.Columns.Add("ExchgRateRetail", GetType(Decimal))
                Me.Columns.Add("DEV_ForwardPointBank", GetType(Decimal))
                Me.Columns.Add("DEV_ForwardPointClient", GetType(Decimal))
                Me.Columns.Add("RefPriceWS", GetType(Decimal))
                Me.Columns.Add("RefPriceRetail", GetType(Decimal))
                Me.Columns.Add("CloseRefPrice", GetType(Decimal))
                Me.Columns.Add("LastDonePrice", GetType(Decimal))
                Me.Columns.Add("WSProfit", GetType(Decimal))
                ' The status and text columns from Uploaded to ReferenceNo are plain String. No
                ' length limit or allowed-value list is set here, so the table accepts any text.
                Me.Columns.Add("Uploaded", GetType(String))
                Me.Columns.Add("ErrDesc", GetType(String))
                Me.Columns.Add("Remarks", GetType(String))
                Me.Columns.Add("TreasuryDealer", GetType(String))
                Me.Columns.Add("Email_Status", GetType(String))
                Me.Columns.Add("vaHedgeTagKey", GetType(String))
                Me.Columns.Add("ValCode", GetType(String))
                Me.Columns.Add("ReferenceNo", GetType(String))
                ' The table ends with three audit-style pairs, each a Date column followed by a
                ' String column: the Order-prefixed pair, the Dealer-prefixed pair, and the
                ' unprefixed KeyInDate and KeyInBy.
                Me.Columns.Add("OrderKeyInDate", GetType(Date))
                Me.Columns.Add("OrderKeyInBy", GetType(String))
                Me.Columns.Add("DealerKeyInDate", GetType(Date))
                Me.Columns.Add("DealerKeyInBy", GetType(String))
                Me.Columns.Add("KeyInDate", GetType(Date))
                Me.Columns.Add("KeyInBy", GetType(String))
            End Sub


            ''' <summary>
            ''' The typed indexer casts the row at a zero-based position. The cast holds for every
            ''' row this table makes, because NewRowFromBuilder creates FoCurOrderTrnRow instances.
            ''' With three rows, Item(2) returns the last one, and Item(3) throws
            ''' IndexOutOfRangeException from the Rows collection.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FoCurOrderTrnRow
                Get
                    Return CType(Me.Rows(index), FoCurOrderTrnRow)
                End Get
            End Property

            ''' <summary>
            ''' NewRow goes through NewRowFromBuilder, so the cast is to the row's own type. The row
            ''' is detached and is not counted in Rows until AddFoCurOrderTrnRow is called. All of
            ''' its columns hold DBNull, so reading any typed property before setting it throws
            ''' InvalidCastException.
            ''' </summary>
            Public Function NewFoCurOrderTrnRow() As FoCurOrderTrnRow
                Return CType(Me.NewRow, FoCurOrderTrnRow)
            End Function

            ''' <summary>
            ''' Appends the row to Rows, which sets its RowState to Added. The Rows collection
            ''' throws ArgumentException if the same row object is added twice or if the row was
            ''' made by a different table.
            ''' </summary>
            Public Sub AddFoCurOrderTrnRow(ByVal row As FoCurOrderTrnRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' DataTable.Clone and Copy call CreateInstance to get the empty target, so this
            ''' override keeps copies typed as FoCurOrderTrnDataTable. The new instance runs the
            ''' constructor above, so it already has the 44 columns before the copy fills in data.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoCurOrderTrnDataTable()
            End Function

            ''' <summary>
            ''' The base table calls this whenever it makes a row, including NewRow and rows created
            ''' during loads and merges. Returning the typed row here is what lets the Item indexer
            ''' and NewFoCurOrderTrnRow cast without failing.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoCurOrderTrnRow(builder)
            End Function

            ''' <summary>
            ''' The base table uses this type when it builds arrays of rows, for example the result
            ''' of Select, so those arrays hold FoCurOrderTrnRow elements.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoCurOrderTrnRow)
            End Function
        End Class

        Partial Public Class FoCurOrderTrnRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is Friend, so rows are created only inside this assembly, normally
            ''' by the table through NewRowFromBuilder. That path supplies the builder that ties the
            ''' row to its table's columns.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Every property in this class reads through the string indexer and CType. A DBNull
            ''' cell cannot convert, so a getter throws InvalidCastException when the value is unset
            ''' or null. Callers that may meet nulls must test IsNull with the column name first.
            ''' The setter writes through the same indexer; on an attached row this raises the
            ''' column-change events and marks an Unchanged row as Modified.
            ''' </summary>
            Public Property qCurTrnID() As String
                Get
                    Return CType(Me("qCurTrnID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qCurTrnID") = value
                End Set
            End Property

            ''' <summary>
            ''' Same pattern as qCurTrnID: a String cell that holds DBNull makes this getter throw
            ''' instead of returning Nothing or an empty string.
            ''' </summary>
            Public Property qCurTrnCloseID() As String
                Get
                    Return CType(Me("qCurTrnCloseID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qCurTrnCloseID") = value
                End Set
            End Property

            Public Property qGroupID() As String
                Get
                    Return CType(Me("qGroupID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qGroupID") = value
                End Set
            End Property

            Public Property qInstructionID() As String
                Get
                    Return CType(Me("qInstructionID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qInstructionID") = value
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

            Public Property qProductType() As String
                Get
                    Return CType(Me("qProductType"), String)
                End Get
                Set(ByVal value As String)
                    Me("qProductType") = value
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

            Public Property qCPCode() As String
                Get
                    Return CType(Me("qCPCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("qCPCode") = value
                End Set
            End Property

            Public Property qRepresentativeID() As String
                Get
                    Return CType(Me("qRepresentativeID"), String)
                End Get
                Set(ByVal value As String)
                    Me("qRepresentativeID") = value
                End Set
            End Property

            ''' <summary>
            ''' The Date getter unboxes the stored Date. An empty cell throws instead of returning
            ''' Date.MinValue, so no date value stands for "not set".
            ''' </summary>
            Public Property TradeDate() As Date
                Get
                    Return CType(Me("TradeDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TradeDate") = value
                End Set
            End Property

            Public Property SettleDate() As Date
                Get
                    Return CType(Me("SettleDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("SettleDate") = value
                End Set
            End Property

            Public Property FixingDate() As Date
                Get
                    Return CType(Me("FixingDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("FixingDate") = value
                End Set
            End Property

            ''' <summary>
            ''' This column is named DEV_MaturityDate here, while both fund-view tables further down
            ''' use MaturityDate. Code that copies values by column name between them must map this
            ''' one explicitly.
            ''' </summary>
            Public Property DEV_MaturityDate() As Date
                Get
                    Return CType(Me("DEV_MaturityDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("DEV_MaturityDate") = value
                End Set
            End Property

            Public Property CurrencyPair() As String
                Get
                    Return CType(Me("CurrencyPair"), String)
                End Get
                Set(ByVal value As String)
                    Me("CurrencyPair") = value
                End Set
            End Property

            Public Property DEV_HedgeCurr() As String
                Get
                    Return CType(Me("DEV_HedgeCurr"), String)
                End Get
                Set(ByVal value As String)
                    Me("DEV_HedgeCurr") = value
                End Set
            End Property

            Public Property SettledCurr() As String
                Get
                    Return CType(Me("SettledCurr"), String)
                End Get
                Set(ByVal value As String)
                    Me("SettledCurr") = value
                End Set
            End Property

            ''' <summary>
            ''' The column converts any value stored through the indexer to Decimal (for example a
            ''' Double 1.5 becomes 1.5D), so the CType here only unboxes a Decimal.
            ''' </summary>
            Public Property DEV_FaceValue() As Decimal
                Get
                    Return CType(Me("DEV_FaceValue"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("DEV_FaceValue") = value
                End Set
            End Property

            Public Property BuyWSAmt() As Decimal
                Get
                    Return CType(Me("BuyWSAmt"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("BuyWSAmt") = value
                End Set
            End Property

            Public Property BuyRetailAmt() As Decimal
                Get
                    Return CType(Me("BuyRetailAmt"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("BuyRetailAmt") = value
                End Set
            End Property

            Public Property OrderBuyRetailAmt() As Decimal
                Get
                    Return CType(Me("OrderBuyRetailAmt"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("OrderBuyRetailAmt") = value
                End Set
            End Property

            ''' <summary>
            ''' Exchange rates in this table are Decimal, unlike ExchgRateSF in FoDevMstFundView,
            ''' which is Double. Rates taken from one table into the other change numeric type on
            ''' the way.
            ''' </summary>
            Public Property ExchgRateWS() As Decimal
                Get
                    Return CType(Me("ExchgRateWS"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("ExchgRateWS") = value
                End Set
            End Property

            Public Property ExchgRateRetail() As Decimal
                Get
                    Return CType(Me("ExchgRateRetail"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("ExchgRateRetail") = value
                End Set
            End Property

            Public Property DEV_ForwardPointBank() As Decimal
                Get
                    Return CType(Me("DEV_ForwardPointBank"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("DEV_ForwardPointBank") = value
                End Set
            End Property

            Public Property DEV_ForwardPointClient() As Decimal
                Get
                    Return CType(Me("DEV_ForwardPointClient"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("DEV_ForwardPointClient") = value
                End Set
            End Property

            Public Property RefPriceWS() As Decimal
                Get
                    Return CType(Me("RefPriceWS"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("RefPriceWS") = value
                End Set
            End Property

            Public Property RefPriceRetail() As Decimal
                Get
                    Return CType(Me("RefPriceRetail"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("RefPriceRetail") = value
                End Set
            End Property

            Public Property CloseRefPrice() As Decimal
                Get
                    Return CType(Me("CloseRefPrice"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("CloseRefPrice") = value
                End Set
            End Property

            Public Property LastDonePrice() As Decimal
                Get
                    Return CType(Me("LastDonePrice"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("LastDonePrice") = value
                End Set
            End Property

            ''' <summary>
            ''' WSProfit is stored, not derived. Nothing in this class computes it from the amount
            ''' or rate columns, so it holds only what a caller assigns.
            ''' </summary>
            Public Property WSProfit() As Decimal
                Get
                    Return CType(Me("WSProfit"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("WSProfit") = value
                End Set
            End Property

            ''' <summary>
            ''' Uploaded is typed String, not Boolean. The table places no limit on which texts
            ''' appear here, so comparisons against it are ordinary string comparisons.
            ''' </summary>
            Public Property Uploaded() As String
                Get
                    Return CType(Me("Uploaded"), String)
                End Get
                Set(ByVal value As String)
                    Me("Uploaded") = value
                End Set
            End Property

            ''' <summary>
            ''' ErrDesc follows the same rule as the other strings. A null cell throws on read, so
            ''' code that reads it for every row needs an IsNull test for rows without an error
            ''' text.
            ''' </summary>
            Public Property ErrDesc() As String
                Get
                    Return CType(Me("ErrDesc"), String)
                End Get
                Set(ByVal value As String)
                    Me("ErrDesc") = value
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

            Public Property TreasuryDealer() As String
                Get
                    Return CType(Me("TreasuryDealer"), String)
                End Get
                Set(ByVal value As String)
                    Me("TreasuryDealer") = value
                End Set
            End Property

            Public Property Email_Status() As String
                Get
                    Return CType(Me("Email_Status"), String)
                End Get
                Set(ByVal value As String)
                    Me("Email_Status") = value
                End Set
            End Property

            ''' <summary>
            ''' The property and column keep the lowercase va prefix. The getter and setter both
            ''' pass the literal "vaHedgeTagKey", so both must change together with the
            ''' constructor's column name.
            ''' </summary>
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me("vaHedgeTagKey"), String)
                End Get
                Set(ByVal value As String)
                    Me("vaHedgeTagKey") = value
                End Set
            End Property

            Public Property ValCode() As String
                Get
                    Return CType(Me("ValCode"), String)
                End Get
                Set(ByVal value As String)
                    Me("ValCode") = value
                End Set
            End Property

            Public Property ReferenceNo() As String
                Get
                    Return CType(Me("ReferenceNo"), String)
                End Get
                Set(ByVal value As String)
                    Me("ReferenceNo") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter for OrderKeyInDate, like the other audit dates, throws on DBNull, so rows
            ''' entered without this stamp need a null check before it is read.
            ''' </summary>
            Public Property OrderKeyInDate() As Date
                Get
                    Return CType(Me("OrderKeyInDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("OrderKeyInDate") = value
                End Set
            End Property

            Public Property OrderKeyInBy() As String
                Get
                    Return CType(Me("OrderKeyInBy"), String)
                End Get
                Set(ByVal value As String)
                    Me("OrderKeyInBy") = value
                End Set
            End Property

            Public Property DealerKeyInDate() As Date
                Get
                    Return CType(Me("DealerKeyInDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("DealerKeyInDate") = value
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

            ''' <summary>
            ''' KeyInDate and KeyInBy are the unprefixed audit pair and are separate columns from
            ''' the Order and Dealer pairs above; setting one pair leaves the others as they were.
            ''' </summary>
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me("KeyInDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("KeyInDate") = value
                End Set
            End Property

            ''' <summary>
            ''' This is the last property. Each of the 44 constructor columns has exactly one
            ''' property in this class, with the same name and type.
            ''' </summary>
            Public Property KeyInBy() As String
                Get
                    Return CType(Me("KeyInBy"), String)
                End Get
                Set(ByVal value As String)
                    Me("KeyInBy") = value
                End Set
            End Property
        End Class

        Partial Public Class FoDevMstFundViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoDevMstFundViewRow)

            ''' <summary>
            ''' Builds a 14-column schema. Several column names match sp_GetDevMstFundView, but this
            ''' table has TradeDate, FaceValue, SettleAmount and ExchgRateSF where that one has
            ''' PurchaseDate, UnitFaceValue and cost, price and yield columns. Values for those
            ''' fields cannot be moved between the two tables by column name alone.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "FoDevMstFundView"
                Me.Columns.Add("qProductType", GetType(String))
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("qDerType", GetType(String))
                Me.Columns.Add("StockName", GetType(String))
                Me.Columns.Add("qAssetClass", GetType(String))
                Me.Columns.Add("TradeDate", GetType(Date))
                Me.Columns.Add("MaturityDate", GetType(Date))
                Me.Columns.Add("FaceValue", GetType(Decimal))
                Me.Columns.Add("SettleAmount", GetType(Decimal))
                ' ExchgRateSF is Double while the amount columns are Decimal. In VB, an expression
                ' that combines a Decimal with a Double yields a Double, so results built from
                ' this rate carry binary rounding.
                Me.Columns.Add("ExchgRateSF", GetType(Double))
                Me.Columns.Add("RefPriceRetail", GetType(Decimal))
                ' qKLSESector is Short (Int16), so it can only hold values from -32768 to 32767. A
                ' larger number assigned through the indexer fails conversion instead of being
                ' truncated.
                Me.Columns.Add("qKLSESector", GetType(Short))
                Me.Columns.Add("StockCurrency", GetType(String))
                Me.Columns.Add("SectorName", GetType(String))
            End Sub


            ''' <summary>
            ''' This is the same typed indexer as in the order table. This table has no typed NewRow
            ''' or Add helper, so rows are made with NewRow and a cast, or by a fill, and are added
            ''' through Rows.Add.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As FoDevMstFundViewRow
                Get
                    Return CType(Me.Rows(index), FoDevMstFundViewRow)
                End Get
            End Property

            ''' <summary>
            ''' This keeps Clone and Copy results typed as FoDevMstFundViewDataTable with the 14
            ''' columns already defined.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoDevMstFundViewDataTable()
            End Function

            ''' <summary>
            ''' This is the hook that makes every row of this table a FoDevMstFundViewRow, which the
            ''' Item cast relies on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoDevMstFundViewRow(builder)
            End Function

            ''' <summary>
            ''' Row arrays built by the base table, such as Select results, use this element type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoDevMstFundViewRow)
            End Function
        End Class

        Partial Public Class FoDevMstFundViewRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' As with the order rows, only the table creates these rows, through the builder it
            ''' passes in.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' These properties use the same string-indexer and CType pattern as FoCurOrderTrnRow.
            ''' A DBNull cell throws InvalidCastException on read, so test IsNull first when a
            ''' column may be empty.
            ''' </summary>
            Public Property qProductType() As String
                Get
                    Return CType(Me("qProductType"), String)
                End Get
                Set(ByVal value As String)
                    Me("qProductType") = value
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

            Public Property qDerType() As String
                Get
                    Return CType(Me("qDerType"), String)
                End Get
                Set(ByVal value As String)
                    Me("qDerType") = value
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

            ''' <summary>
            ''' The table's TradeDate column is read here; the sibling sp_GetDevMstFundView table
            ''' has no TradeDate and uses PurchaseDate instead.
            ''' </summary>
            Public Property TradeDate() As Date
                Get
                    Return CType(Me("TradeDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TradeDate") = value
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

            ''' <summary>
            ''' This is FaceValue, not UnitFaceValue as in sp_GetDevMstFundView, so a property of
            ''' one row type has no same-named counterpart on the other.
            ''' </summary>
            Public Property FaceValue() As Decimal
                Get
                    Return CType(Me("FaceValue"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("FaceValue") = value
                End Set
            End Property

            Public Property SettleAmount() As Decimal
                Get
                    Return CType(Me("SettleAmount"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("SettleAmount") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter unboxes a Double. An empty cell throws InvalidCastException; it does not
            ''' yield NaN or zero.
            ''' </summary>
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me("ExchgRateSF"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("ExchgRateSF") = value
                End Set
            End Property

            Public Property RefPriceRetail() As Decimal
                Get
                    Return CType(Me("RefPriceRetail"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("RefPriceRetail") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter returns Short. Widening it to Integer for arithmetic needs no cast, but
            ''' storing a computed Integer back requires a narrowing conversion that fails above
            ''' 32767.
            ''' </summary>
            Public Property qKLSESector() As Short
                Get
                    Return CType(Me("qKLSESector"), Short)
                End Get
                Set(ByVal value As Short)
                    Me("qKLSESector") = value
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

        Partial Public Class FoLnkPositionTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of FoLnkPositionTrnRow)

            ''' <summary>
            ''' No columns are added here, so a new instance has no schema. Columns appear only when
            ''' something populates the table, for example a DataAdapter fill with the default
            ''' MissingSchemaAction.Add. The row class has no typed properties, so values are read
            ''' by column name or index.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "FoLnkPositionTrn"
            End Sub


            ''' <summary>
            ''' Clone and Copy produce this type again. Because the constructor adds no columns, the
            ''' base copy supplies the schema from the source table.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New FoLnkPositionTrnDataTable()
            End Function

            ''' <summary>
            ''' This makes rows of this table FoLnkPositionTrnRow instances even though the class
            ''' adds no members.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New FoLnkPositionTrnRow(builder)
            End Function

            ''' <summary>
            ''' Row arrays built by the base table use this element type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(FoLnkPositionTrnRow)
            End Function
        End Class

        Partial Public Class FoLnkPositionTrnRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The row class has no typed accessors, so callers read values through the base
            ''' DataRow indexer.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pGetCurFWDMaturityListDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetCurFWDMaturityListRow)

            ''' <summary>
            ''' This uses the same schema-less construction: only the table name is set, and the
            ''' columns come from whatever later fills it.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "pGetCurFWDMaturityList"
            End Sub


            ''' <summary>
            ''' Copies stay typed, and the base copy carries over whatever columns the source has at
            ''' that time.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pGetCurFWDMaturityListDataTable()
            End Function

            ''' <summary>
            ''' This is the typed row hook for this table.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pGetCurFWDMaturityListRow(builder)
            End Function

            ''' <summary>
            ''' Row arrays from this table use this element type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetCurFWDMaturityListRow)
            End Function
        End Class

        Partial Public Class pGetCurFWDMaturityListRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This row type adds nothing beyond its builder constructor.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pGetCurHedgeFWDMstListDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetCurHedgeFWDMstListRow)

            ''' <summary>
            ''' This is also schema-less. Before a fill, the table has zero columns, and any name
            ''' lookup on its rows fails.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "pGetCurHedgeFWDMstList"
            End Sub


            ''' <summary>
            ''' This keeps Clone and Copy results typed as pGetCurHedgeFWDMstListDataTable.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pGetCurHedgeFWDMstListDataTable()
            End Function

            ''' <summary>
            ''' This is the typed row hook for this table.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pGetCurHedgeFWDMstListRow(builder)
            End Function

            ''' <summary>
            ''' Row arrays from this table use this element type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetCurHedgeFWDMstListRow)
            End Function
        End Class

        Partial Public Class pGetCurHedgeFWDMstListRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This row type adds nothing beyond its builder constructor.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class pGetCurHedgeOthAssetMstListDataTable
            Inherits Global.System.Data.TypedTableBase(Of pGetCurHedgeOthAssetMstListRow)

            ''' <summary>
            ''' This is also schema-less: only the table name is fixed in code.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "pGetCurHedgeOthAssetMstList"
            End Sub


            ''' <summary>
            ''' This keeps Clone and Copy results typed.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New pGetCurHedgeOthAssetMstListDataTable()
            End Function

            ''' <summary>
            ''' This is the typed row hook for this table.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New pGetCurHedgeOthAssetMstListRow(builder)
            End Function

            ''' <summary>
            ''' Row arrays from this table use this element type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(pGetCurHedgeOthAssetMstListRow)
            End Function
        End Class

        Partial Public Class pGetCurHedgeOthAssetMstListRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This row type adds nothing beyond its builder constructor.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class spFoFWDGetCurHedgeDataDataTable
            Inherits Global.System.Data.TypedTableBase(Of spFoFWDGetCurHedgeDataRow)

            ''' <summary>
            ''' This is also schema-less, so the columns and their types depend entirely on what
            ''' populates the table.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "spFoFWDGetCurHedgeData"
            End Sub


            ''' <summary>
            ''' This keeps Clone and Copy results typed.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New spFoFWDGetCurHedgeDataDataTable()
            End Function

            ''' <summary>
            ''' This is the typed row hook for this table.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New spFoFWDGetCurHedgeDataRow(builder)
            End Function

            ''' <summary>
            ''' Row arrays from this table use this element type.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(spFoFWDGetCurHedgeDataRow)
            End Function
        End Class

        Partial Public Class spFoFWDGetCurHedgeDataRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This row type adds nothing beyond its builder constructor.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub
        End Class

        Partial Public Class sp_GetDevMstFundViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetDevMstFundViewRow)

            ''' <summary>
            ''' Builds a 23-column schema. The code columns and the sector and currency columns
            ''' match FoDevMstFundView, but this table adds PurchaseDate, unit face value, market
            ''' value, cost, price, gain, yield, accrued interest and a TTrade count.
            ''' </summary>
            Public Sub New()
                MyBase.New()
                Me.TableName = "sp_GetDevMstFundView"
                Me.Columns.Add("qProductType", GetType(String))
                Me.Columns.Add("qStockCode", GetType(String))
                Me.Columns.Add("qDerType", GetType(String))
                Me.Columns.Add("StockName", GetType(String))
                Me.Columns.Add("qAssetClass", GetType(String))
                Me.Columns.Add("PurchaseDate", GetType(Date))
                Me.Columns.Add("MaturityDate", GetType(Date))
                Me.Columns.Add("UnitFaceValue", GetType(Decimal))
                ' MarketValueFC, Price, PurchaseYTM and ValueYTM are Double, while the cost,
                ' reference price and UnGnL columns are Decimal. For example, MarketValueFC minus
                ' CostFC in VB gives a Double, not a Decimal.
                Me.Columns.Add("MarketValueFC", GetType(Double))
                Me.Columns.Add("CostFC", GetType(Decimal))
                Me.Columns.Add("CostSC", GetType(Decimal))
                Me.Columns.Add("AvgCost", GetType(Decimal))
                Me.Columns.Add("AvgCostSC", GetType(Decimal))
                Me.Columns.Add("Price", GetType(Double))
                Me.Columns.Add("RefPrice", GetType(Decimal))
                Me.Columns.Add("UnGnL", GetType(Decimal))
                Me.Columns.Add("PurchaseYTM", GetType(Double))
                Me.Columns.Add("ValueYTM", GetType(Double))
                Me.Columns.Add("AccruedInterest", GetType(Decimal))
                Me.Columns.Add("qKLSESector", GetType(Short))
                ' TTrade is Integer, the only Int32 column in these tables; a fractional value
                ' assigned through the indexer cannot be stored exactly as it is.
                Me.Columns.Add("TTrade", GetType(Integer))
                Me.Columns.Add("StockCurrency", GetType(String))
                Me.Columns.Add("SectorName", GetType(String))
            End Sub


            ''' <summary>
            ''' This indexer casts the row at the given zero-based position. An index equal to
            ''' Rows.Count throws IndexOutOfRangeException.
            ''' </summary>
            Default Public ReadOnly Property Item(ByVal index As Integer) As sp_GetDevMstFundViewRow
                Get
                    Return CType(Me.Rows(index), sp_GetDevMstFundViewRow)
                End Get
            End Property

            ''' <summary>
            ''' The returned row is detached and filled with DBNull. This table has no typed Add
            ''' helper, so the row is added with Rows.Add, after which its RowState is Added.
            ''' </summary>
            Public Function Newsp_GetDevMstFundViewRow() As sp_GetDevMstFundViewRow
                Return CType(Me.NewRow, sp_GetDevMstFundViewRow)
            End Function

            ''' <summary>
            ''' This keeps Clone and Copy results typed, with the 23 columns already present.
            ''' </summary>
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetDevMstFundViewDataTable()
            End Function

            ''' <summary>
            ''' This is the typed row hook that the Item and Newsp_GetDevMstFundViewRow casts depend
            ''' on.
            ''' </summary>
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_GetDevMstFundViewRow(builder)
            End Function

            ''' <summary>
            ''' Row arrays built by the base table, such as Select results, hold
            ''' sp_GetDevMstFundViewRow elements.
            ''' </summary>
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_GetDevMstFundViewRow)
            End Function
        End Class

        Partial Public Class sp_GetDevMstFundViewRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Only the table creates these rows, by passing the builder that binds them to its
            ''' columns.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' These properties use the same string-indexer and CType pattern. Reading an empty
            ''' cell throws InvalidCastException, so columns that may be null need an IsNull check
            ''' first.
            ''' </summary>
            Public Property qProductType() As String
                Get
                    Return CType(Me("qProductType"), String)
                End Get
                Set(ByVal value As String)
                    Me("qProductType") = value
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

            Public Property qDerType() As String
                Get
                    Return CType(Me("qDerType"), String)
                End Get
                Set(ByVal value As String)
                    Me("qDerType") = value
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

            ''' <summary>
            ''' PurchaseDate takes the place that TradeDate has in FoDevMstFundView.
            ''' </summary>
            Public Property PurchaseDate() As Date
                Get
                    Return CType(Me("PurchaseDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("PurchaseDate") = value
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

            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me("UnitFaceValue"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("UnitFaceValue") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter unboxes a Double; DBNull throws instead of giving zero.
            ''' </summary>
            Public Property MarketValueFC() As Double
                Get
                    Return CType(Me("MarketValueFC"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("MarketValueFC") = value
                End Set
            End Property

            Public Property CostFC() As Decimal
                Get
                    Return CType(Me("CostFC"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("CostFC") = value
                End Set
            End Property

            Public Property CostSC() As Decimal
                Get
                    Return CType(Me("CostSC"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("CostSC") = value
                End Set
            End Property

            Public Property AvgCost() As Decimal
                Get
                    Return CType(Me("AvgCost"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("AvgCost") = value
                End Set
            End Property

            Public Property AvgCostSC() As Decimal
                Get
                    Return CType(Me("AvgCostSC"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("AvgCostSC") = value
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

            Public Property RefPrice() As Decimal
                Get
                    Return CType(Me("RefPrice"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("RefPrice") = value
                End Set
            End Property

            ''' <summary>
            ''' UnGnL is stored as a Decimal value. This class does not derive it from MarketValueFC
            ''' or the cost columns, so it holds whatever was loaded or assigned.
            ''' </summary>
            Public Property UnGnL() As Decimal
                Get
                    Return CType(Me("UnGnL"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("UnGnL") = value
                End Set
            End Property

            Public Property PurchaseYTM() As Double
                Get
                    Return CType(Me("PurchaseYTM"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("PurchaseYTM") = value
                End Set
            End Property

            Public Property ValueYTM() As Double
                Get
                    Return CType(Me("ValueYTM"), Double)
                End Get
                Set(ByVal value As Double)
                    Me("ValueYTM") = value
                End Set
            End Property

            Public Property AccruedInterest() As Decimal
                Get
                    Return CType(Me("AccruedInterest"), Decimal)
                End Get
                Set(ByVal value As Decimal)
                    Me("AccruedInterest") = value
                End Set
            End Property

            ''' <summary>
            ''' The value is read as Short; the same -32768 to 32767 range applies as in the other
            ''' fund-view table.
            ''' </summary>
            Public Property qKLSESector() As Short
                Get
                    Return CType(Me("qKLSESector"), Short)
                End Get
                Set(ByVal value As Short)
                    Me("qKLSESector") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter unboxes an Integer. A null count throws instead of reading as zero.
            ''' </summary>
            Public Property TTrade() As Integer
                Get
                    Return CType(Me("TTrade"), Integer)
                End Get
                Set(ByVal value As Integer)
                    Me("TTrade") = value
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

            ''' <summary>
            ''' This is the last property. Each of the 23 constructor columns has exactly one
            ''' property in this class, with the same name and type.
            ''' </summary>
            Public Property SectorName() As String
                Get
                    Return CType(Me("SectorName"), String)
                End Get
                Set(ByVal value As String)
                    Me("SectorName") = value
                End Set
            End Property
        End Class
    End Class
End Namespace
