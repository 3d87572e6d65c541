Namespace RS_SysaVel
    Partial Public Class DsProCshFo
        Inherits DataSet

        Partial Public Class sp_GenRCBankDetailRow
            Inherits DataRow

            ''' <summary>
            ''' Reports whether GLBankBalance holds DBNull by passing the column object from the
            ''' row's typed table to the inherited DataRow.IsNull. Calling this before reading the
            ''' balance as a number lets a NULL from the source be handled without catching an
            ''' exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsGLBankBalanceNull() As Boolean
                ' Looking up by DataColumn rather than by name skips a string search of the
                ' table's Columns collection on every call.
                Return Me.IsNull(Me.tablesp_GenRCBankDetail.GLBankBalanceColumn)
            End Function

            ''' <summary>
            ''' Clears GLBankBalance by storing Convert.DBNull, which is the same object as
            ''' DBNull.Value. The write goes through the DataRow indexer, so it changes the row's
            ''' current version exactly as a normal assignment would. If the column does not allow
            ''' DBNull, ADO.NET throws NoNullAllowedException here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetGLBankBalanceNull()
                Me(Me.tablesp_GenRCBankDetail.GLBankBalanceColumn) = Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same null test as IsGLBankBalanceNull, applied to the Inflow column of the same
            ''' table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsInflowNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenRCBankDetail.InflowColumn)
            End Function

            ''' <summary>
            ''' After this runs, IsInflowNull returns True until some other value is assigned to the
            ''' column. A later RejectChanges on the row restores the earlier value in the usual
            ''' ADO.NET way.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetInflowNull()
                Me(Me.tablesp_GenRCBankDetail.InflowColumn) = Convert.DBNull
            End Sub

            ''' <summary>
            ''' Null test for the Outflow column. It pairs with SetOutflowNull below, following the
            ''' same pattern as the Inflow and GLBankBalance pairs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsOutflowNull() As Boolean
                Return Me.IsNull(Me.tablesp_GenRCBankDetail.OutflowColumn)
            End Function

            ''' <summary>
            ''' Stores DBNull in Outflow through the indexer. The column's AllowDBNull setting
            ''' decides whether this succeeds.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetOutflowNull()
                Me(Me.tablesp_GenRCBankDetail.OutflowColumn) = Convert.DBNull
            End Sub
        End Class

        ''' <summary>
        ''' Row type for the sp_GetTBBankAmountForAutoCapBetweenFund table. Only BankTotal is read
        ''' inside a Try and has an IsBankTotalNull/SetBankTotalNull pair. Every other property
        ''' converts the stored value directly, so a DBNull in any of those columns surfaces as a
        ''' plain InvalidCastException rather than a StrongTypingException.
        ''' </summary>
        Public Class sp_GetTBBankAmountForAutoCapBetweenFundRow
            Inherits DataRow

            ''' <summary>
            ''' Typed view of Me.Table, set once in the constructor and read by every accessor below
            ''' to reach its column objects. Because it is only assigned there, it stays tied to the
            ''' table that built the row.
            ''' </summary>
            Private tablesp_GetTBBankAmountForAutoCapBetweenFund As sp_GetTBBankAmountForAutoCapBetweenFundDataTable

            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, which ADO.NET supplies when a
            ''' table creates a row. As a result, rows come from the table (NewRow, or loading and
            ''' filling) rather than from New called by outside code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first, because it attaches the row to its table.
                ' Without it, Me.Table would not yet be available for the cast on the next line.
                MyBase.New(rb)
                ' If the builder belongs to a table of some other type, this CType throws
                ' InvalidCastException at construction, instead of failing later in each property.
                Me.tablesp_GetTBBankAmountForAutoCapBetweenFund = CType(Me.Table, sp_GetTBBankAmountForAutoCapBetweenFundDataTable)
            End Sub

            ''' <summary>
            ''' qFundCode has no Try around its getter. If the column holds DBNull, VB's String
            ''' conversion of DBNull throws InvalidCastException straight to the caller, with no
            ''' table or column named in the message.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.qFundCodeColumn), String)
                End Get
                Set(ByVal value As String)
                    ' Assigning through the indexer checks the value against the column's type and
                    ' constraints. It also moves an Unchanged row to Modified, so a later adapter
                    ' update sees the change.
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.qFundCodeColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FundPrefix() As String
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.FundPrefixColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.FundPrefixColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FG1() As String
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.FG1Column), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.FG1Column) = value
                End Set
            End Property

            ''' <summary>
            ''' The Date getter converts the stored value directly. A DBNull here throws
            ''' InvalidCastException, since no null wrapper or test method exists for TBDate.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TBDate() As Date
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.TBDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.TBDateColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property GLCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.GLCodeColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.GLCodeColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ShortGL() As String
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.ShortGLColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.ShortGLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' BankTotal is the one column in this row type treated as nullable. Check
            ''' IsBankTotalNull before reading it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property BankTotal() As Decimal
                Get
                    ' Example: when the source returned NULL for BankTotal, the indexer yields
                    ' DBNull, CType to Decimal throws InvalidCastException, and the Catch below
                    ' turns it into a StrongTypingException. That exception keeps the original as
                    ' its inner exception.
                    Try
                        Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.BankTotalColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BankTotal' in table 'sp_GetTBBankAmountForAutoCapBetweenFund' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    ' A Decimal can never be DBNull, so this setter can only store a real amount.
                    ' Use SetBankTotalNull to go back to NULL.
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.BankTotalColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FundCurrency() As String
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.FundCurrencyColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.FundCurrencyColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property PaymentEntityLoc() As String
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.PaymentEntityLocColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.PaymentEntityLocColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.qCurrencyCodeColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.qCurrencyCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' The Short conversion is unwrapped. A DBNull in UPMultiClassType throws a bare
            ''' InvalidCastException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property UPMultiClassType() As Short
                Get
                    Return CType(Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.UPMultiClassTypeColumn), Short)
                End Get
                Set(ByVal value As Short)
                    Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.UPMultiClassTypeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Returns True exactly when BankTotal holds DBNull. This is the case in which the
            ''' BankTotal getter would throw StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsBankTotalNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.BankTotalColumn)
            End Function

            ''' <summary>
            ''' Puts DBNull back into BankTotal. Afterwards, IsBankTotalNull returns True and
            ''' reading BankTotal throws until a Decimal is assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetBankTotalNull()
                Me(Me.tablesp_GetTBBankAmountForAutoCapBetweenFund.BankTotalColumn) = Convert.DBNull
            End Sub
        End Class

        ''' <summary>
        ''' Row type for FoCshFundViewDataTable. Eight columns (StockName, qAssetClass, qKLSESector,
        ''' FaceValue, Cost, qIntSector, StockCurrency, SectorName) have wrapped getters plus Is/Set
        ''' null pairs. The other six (qStockCode, ExchgRateSF, MaturityDate, Rate, TradeDate,
        ''' qCshTrnID) convert directly and have no null helpers.
        ''' </summary>
        Public Class FoCshFundViewRow
            Inherits DataRow

            ''' <summary>
            ''' Typed table reference set once in the constructor. Every property and null helper in
            ''' this class reads its column objects through it.
            ''' </summary>
            Private tableFoCshFundView As FoCshFundViewDataTable

            ''' <summary>
            ''' Rows are built only through a DataRowBuilder from their owning table, as with the
            ''' other row types in this DataSet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The base constructor has already attached the row, so Me.Table is valid here. A
                ' table of any other type makes this cast throw.
                Me.tableFoCshFundView = CType(Me.Table, FoCshFundViewDataTable)
            End Sub

            ''' <summary>
            ''' qStockCode is read without a null guard, so a DBNull in it throws
            ''' InvalidCastException from the conversion itself.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableFoCshFundView.qStockCodeColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFoCshFundView.qStockCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' StockName may hold DBNull. Test IsStockNameNull first, or be ready for a
            ''' StrongTypingException naming StockName and FoCshFundView.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property StockName() As String
                Get
                    Try
                        Return CType(Me(Me.tableFoCshFundView.StockNameColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockName' in table 'FoCshFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFoCshFundView.StockNameColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qAssetClass() As String
                Get
                    Try
                        Return CType(Me(Me.tableFoCshFundView.qAssetClassColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qAssetClass' in table 'FoCshFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFoCshFundView.qAssetClassColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' qKLSESector is a nullable Short. The Try turns the failed conversion of DBNull into
            ''' a StrongTypingException, while non-null values pass through CType unchanged.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qKLSESector() As Short
                Get
                    Try
                        Return CType(Me(Me.tableFoCshFundView.qKLSESectorColumn), Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qKLSESector' in table 'FoCshFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Short)
                    Me(Me.tableFoCshFundView.qKLSESectorColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' FaceValue is a nullable Decimal guarded like Cost below. IsFaceValueNull and
            ''' SetFaceValueNull are its null helpers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FaceValue() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableFoCshFundView.FaceValueColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FaceValue' in table 'FoCshFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableFoCshFundView.FaceValueColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property Cost() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableFoCshFundView.CostColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Cost' in table 'FoCshFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableFoCshFundView.CostColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' ExchgRateSF is a Double read without a Try. A DBNull here throws
            ''' InvalidCastException, and no IsExchgRateSFNull exists to test for it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tableFoCshFundView.ExchgRateSFColumn), Double)
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableFoCshFundView.ExchgRateSFColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MaturityDate and TradeDate are Date columns read without a guard. They behave like
            ''' TBDate in the previous row type.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property MaturityDate() As Date
                Get
                    Return CType(Me(Me.tableFoCshFundView.MaturityDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tableFoCshFundView.MaturityDateColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property Rate() As Double
                Get
                    Return CType(Me(Me.tableFoCshFundView.RateColumn), Double)
                End Get
                Set(ByVal value As Double)
                    Me(Me.tableFoCshFundView.RateColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tableFoCshFundView.TradeDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    Me(Me.tableFoCshFundView.TradeDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' qCshTrnID is a String read without a null wrapper. A DBNull throws a bare
            ''' InvalidCastException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qCshTrnID() As String
                Get
                    Return CType(Me(Me.tableFoCshFundView.qCshTrnIDColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFoCshFundView.qCshTrnIDColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qIntSector() As Short
                Get
                    Try
                        Return CType(Me(Me.tableFoCshFundView.qIntSectorColumn), Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIntSector' in table 'FoCshFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Short)
                    Me(Me.tableFoCshFundView.qIntSectorColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property StockCurrency() As String
                Get
                    Try
                        Return CType(Me(Me.tableFoCshFundView.StockCurrencyColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockCurrency' in table 'FoCshFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFoCshFundView.StockCurrencyColumn) = value
                End Set
            End Property

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property SectorName() As String
                Get
                    Try
                        Return CType(Me(Me.tableFoCshFundView.SectorNameColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SectorName' in table 'FoCshFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableFoCshFundView.SectorNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Returns True when StockName holds DBNull. Use this before reading StockName to avoid
            ''' its StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tableFoCshFundView.StockNameColumn)
            End Function

            ''' <summary>
            ''' Stores DBNull into StockName through the indexer, which marks the row changed like
            ''' any assignment.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetStockNameNull()
                Me(Me.tableFoCshFundView.StockNameColumn) = Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsqAssetClassNull() As Boolean
                Return Me.IsNull(Me.tableFoCshFundView.qAssetClassColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetqAssetClassNull()
                Me(Me.tableFoCshFundView.qAssetClassColumn) = Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsqKLSESectorNull() As Boolean
                Return Me.IsNull(Me.tableFoCshFundView.qKLSESectorColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetqKLSESectorNull()
                Me(Me.tableFoCshFundView.qKLSESectorColumn) = Convert.DBNull
            End Sub

            ''' <summary>
            ''' Example: a row loaded with FaceValue NULL returns True here, and FaceValue would
            ''' throw. After FaceValue = 100D, this returns False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsFaceValueNull() As Boolean
                Return Me.IsNull(Me.tableFoCshFundView.FaceValueColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetFaceValueNull()
                Me(Me.tableFoCshFundView.FaceValueColumn) = Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsCostNull() As Boolean
                Return Me.IsNull(Me.tableFoCshFundView.CostColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetCostNull()
                Me(Me.tableFoCshFundView.CostColumn) = Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsqIntSectorNull() As Boolean
                Return Me.IsNull(Me.tableFoCshFundView.qIntSectorColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetqIntSectorNull()
                Me(Me.tableFoCshFundView.qIntSectorColumn) = Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tableFoCshFundView.StockCurrencyColumn)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetStockCurrencyNull()
                Me(Me.tableFoCshFundView.StockCurrencyColumn) = Convert.DBNull
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function IsSectorNameNull() As Boolean
                Return Me.IsNull(Me.tableFoCshFundView.SectorNameColumn)
            End Function

            ''' <summary>
            ''' Clears SectorName to DBNull. This is the last of the eight Set...Null helpers in
            ''' this row type, each built the same way.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Sub SetSectorNameNull()
                Me(Me.tableFoCshFundView.SectorNameColumn) = Convert.DBNull
            End Sub
        End Class

        Partial Public Class GetCshMstFundViewRow
            Inherits DataRow

            ''' <summary>
            ''' Typed table reference for GetCshMstFundViewRow, captured once in the constructor and
            ''' used by each property below.
            ''' </summary>
            Private tableGetCshMstFundView As GetCshMstFundViewDataTable

            ''' <summary>
            ''' Friend constructor taking a DataRowBuilder, so rows of this type are created by
            ''' their table rather than directly by callers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Casts the attached table to GetCshMstFundViewDataTable. This throws
                ' InvalidCastException if the row belongs to a table of another type.
                Me.tableGetCshMstFundView = CType(Me.Table, GetCshMstFundViewDataTable)
            End Sub

            ''' <summary>
            ''' qStockCode here is unwrapped, as it is in FoCshFundViewRow. A DBNull throws
            ''' InvalidCastException from the conversion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tableGetCshMstFundView.qStockCodeColumn), String)
                End Get
                Set(ByVal value As String)
                    Me(Me.tableGetCshMstFundView.qStockCodeColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' StockName is wrapped here too. Since this class defines no IsStockNameNull, callers
            ''' can test with the inherited IsNull before reading.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property StockName() As String
                Get
                    Try
                        Return CType(Me(Me.tableGetCshMstFundView.StockNameColumn), String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockName' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As String)
                    Me(Me.tableGetCshMstFundView.StockNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' UnitFaceValue, FreezeUnit, MarketValueFC and CostFC are all Decimal columns read
            ''' inside a Try. Each one turns a DBNull into a StrongTypingException naming that
            ''' column and GetCshMstFundView.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableGetCshMstFundView.UnitFaceValueColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableGetCshMstFundView.UnitFaceValueColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Example: if FreezeUnit is NULL, Me.IsNull("FreezeUnit") returns True, and reading
            ''' FreezeUnit throws StrongTypingException instead of returning zero.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property FreezeUnit() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableGetCshMstFundView.FreezeUnitColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FreezeUnit' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableGetCshMstFundView.FreezeUnitColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MarketValueFC is converted with CType on the stored object. Non-null values come
            ''' back as stored, and DBNull is reported through the wrapper below.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property MarketValueFC() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableGetCshMstFundView.MarketValueFCColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tableGetCshMstFundView.MarketValueFCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CostFC follows the same guard as MarketValueFC. Its setter accepts only a Decimal,
            ''' so it cannot store NULL.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CostFC() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tableGetCshMstFundView.CostFCColumn), Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostFC' in table 'GetCshMstFundView' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    ' The write goes through the DataRow indexer, so column type checks,
                    ' constraints and row state tracking all apply here as they do in every setter
                    ' above.
                    Me(Me.tableGetCshMstFundView.CostFCColumn) = value
                End Set
            End Property
        End Class

    End Class
End Namespace
