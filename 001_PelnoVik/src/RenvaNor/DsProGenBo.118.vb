' Typed row classes expose the columns of three DataSet tables as properties and helper methods,
' with each row reading and writing its own cells through the DataRow indexer. Every accessor
' indexes by a DataColumn object held by the row's typed table rather than by a column name, so a
' renamed column breaks at compile time instead of at run time. Getters of columns that may hold
' DBNull catch the InvalidCastException from CType and rethrow it as StrongTypingException. For
' those columns, callers should check the paired Is...Null method before reading, and use
' Set...Null to store DBNull. Option Strict Off lets the CType conversions from Object compile as
' run-time conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Text

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_ClientViewListingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this helper. Each Set...Null method
            ''' in this class has the same body: it writes Convert.DBNull into one column of the
            ''' current row, through the row's typed table reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCodeNull()
                ' Writing through the indexer is an ordinary cell change: column-changing events
                ' fire and an unchanged row becomes Modified. It can be rejected if the column
                ' does not allow nulls or the row is deleted.
                Me(Me.tablesp_ClientViewListing.StockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Use this check before reading the matching typed property. On a null cell, that
            ''' getter throws instead of returning a default.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentCodeNull() As Boolean
                ' DataRow.IsNull tests the row's current value for this column and returns True
                ' for DBNull.
                Return Me.IsNull(Me.tablesp_ClientViewListing.AgentCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears AgentCode. Afterwards IsAgentCodeNull returns True until a non-null value is
            ''' assigned again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentCodeNull()
                Me(Me.tablesp_ClientViewListing.AgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same check as IsAgentCodeNull, applied to FundNameColumn.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewListing.FundNameColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in FundName. The only way to undo it is a later assignment or a
            ''' RejectChanges on the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundNameNull()
                Me(Me.tablesp_ClientViewListing.FundNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when StockName holds DBNull. Reading the property in that state would
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewListing.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' Clears StockName. This keeps the pairing with IsStockNameNull: after this call, that
            ''' check reports True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tablesp_ClientViewListing.StockNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks AgentName for DBNull before a caller reads the typed value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAgentNameNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewListing.AgentNameColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull to AgentName through the same indexer path as the other Set...Null
            ''' helpers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAgentNameNull()
                Me(Me.tablesp_ClientViewListing.AgentNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' TotalUnit is one of the quantity-style columns. IsNull distinguishes a missing value
            ''' (DBNull) from a stored zero, which this check reports as False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalUnitNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewListing.TotalUnitColumn)
            End Function
            
            ''' <summary>
            ''' After this call, TotalUnit holds DBNull, not 0. Code that sums rows has to test
            ''' IsTotalUnitNull rather than treating the cell as zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalUnitNull()
                Me(Me.tablesp_ClientViewListing.TotalUnitColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only for DBNull in TotalCost. A stored 0 reports False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalCostNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewListing.TotalCostColumn)
            End Function
            
            ''' <summary>
            ''' Sets TotalCost to DBNull, marking the cost as absent rather than zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalCostNull()
                Me(Me.tablesp_ClientViewListing.TotalCostColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks TotalValue for DBNull. Pair it with SetTotalValueNull when clearing the
            ''' value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTotalValueNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewListing.TotalValueColumn)
            End Function
            
            ''' <summary>
            ''' Clears TotalValue by storing Convert.DBNull in its cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTotalValueNull()
                Me(Me.tablesp_ClientViewListing.TotalValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks the PriceCurr cell for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceCurrNull() As Boolean
                Return Me.IsNull(Me.tablesp_ClientViewListing.PriceCurrColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in PriceCurr, following the same pattern as the other clear helpers in
            ''' this row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceCurrNull()
                Me(Me.tablesp_ClientViewListing.PriceCurrColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexPositionTrnCountTranByVoucherIDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This is set once in the constructor and then read by every accessor, so every
            ''' property below depends on the constructor having run.
            ''' </summary>
            Private tablepLorvoVexPositionTrnCountTranByVoucherID As pLorvoVexPositionTrnCountTranByVoucherIDDataTable
            
            ''' <summary>
            ''' Friend with a DataRowBuilder parameter: rows are created by the owning table (for
            ''' example through NewRow), not directly by callers.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The row must belong to a pLorvoVexPositionTrnCountTranByVoucherIDDataTable. With
                ' any other table type this cast throws and the row is never built. The typed
                ' table is cached so every accessor can reach its column objects without casting
                ' again.
                Me.tablepLorvoVexPositionTrnCountTranByVoucherID = CType(Me.Table,pLorvoVexPositionTrnCountTranByVoucherIDDataTable)
            End Sub
            
            ''' <summary>
            ''' No Try here, unlike TranDesc. If this cell ever holds DBNull, the raw
            ''' InvalidCastException from CType reaches the caller, and this class has no
            ''' IsqTrnCodeNull check for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.qTrnCodeColumn),String)
                End Get
                Set
                    ' The setter writes the string as-is into the cell. Type or constraint checks
                    ' on the column are left to DataRow.
                    Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This property can hold DBNull. Call IsTranDescNull first, or be ready for
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranDesc() As String
                Get
                    Try 
                        ' On DBNull, CType to String fails with InvalidCastException, and the
                        ' Catch below turns that into StrongTypingException.
                        Return CType(Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original exception is passed as the inner exception, so the failed
                        ' conversion stays visible to whoever logs this error.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranDesc' in table 'pLorvoVexPositionTrnCountTranByVoucherID' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' To store a null, call SetTranDescNull instead of assigning here.
                    Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranDescColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: a row with TranCount = 5 returns 5. If the cell holds DBNull,
            ''' IsTranCountNull returns True and this getter throws StrongTypingException instead of
            ''' returning 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranCount() As Integer
                Get
                    Try 
                        ' CType from Object to Integer is a run-time conversion. DBNull cannot
                        ' convert, so it raises InvalidCastException.
                        Return CType(Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranCountColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranCount' in table 'pLorvoVexPositionTrnCountTranByVoucherID' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' An Integer is never Nothing, so this setter cannot store DBNull.
                    ' SetTranCountNull is the only way to clear the cell.
                    Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranCountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Call this before reading TranDesc to avoid the StrongTypingException path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranDescNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranDescColumn)
            End Function
            
            ''' <summary>
            ''' Clears TranDesc. A later read of TranDesc then throws until a value is assigned
            ''' again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranDescNull()
                Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranDescColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks TranCount for DBNull, which the Integer property cannot represent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranCountNull() As Boolean
                Return Me.IsNull(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranCountColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in TranCount. Reading TranCount after this call throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranCountNull()
                Me(Me.tablepLorvoVexPositionTrnCountTranByVoucherID.TranCountColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_SELDALIXGenerateTrnClientAvailableHoldingRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' As with the other row class, only the owning table's row-building machinery can call
            ''' this Friend constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The row must belong to an sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable,
                ' or this cast throws. The cached typed table supplies the column objects every
                ' accessor below indexes by.
                Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding = CType(Me.Table,sp_SELDALIXGenerateTrnClientAvailableHoldingDataTable)
            End Sub
            
            ''' <summary>
            ''' No Try wrapper. A DBNull here surfaces as a plain InvalidCastException, not
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property client_code() As String
                Get
                    ' The cell value is converted to String at run time, as Option Strict Off
                    ' allows.
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.client_codeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.client_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' branch may hold DBNull. Check IsbranchNull before reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property branch() As String
                Get
                    Try 
                        ' A DBNull cell makes this CType fail, and the Catch wraps the failure
                        ' with the column and table names.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'branch' in table 'sp_SELDALIXGenerateTrnClientAvailableHolding' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read without a Try, like client_code. DBNull would escape as InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_id() As String
                Get
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_idColumn),String)
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_idColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' dividend_instruction is nullable. Isdividend_instructionNull and
            ''' Setdividend_instructionNull are its companions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property dividend_instruction() As String
                Get
                    Try 
                        ' On a DBNull cell, this conversion throws and the getter reports
                        ' StrongTypingException.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'dividend_instruction' in table 'sp_SELDALIXGenerateTrnClientAvai"& _ 
                                "lableHolding' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Check Ispayment_mode_codeNull before reading, or the getter throws on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property payment_mode_code() As String
                Get
                    Try 
                        ' A DBNull cell makes the CType fail, and the failure is rethrown as
                        ' StrongTypingException.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'payment_mode_code' in table 'sp_SELDALIXGenerateTrnClientAvailab"& _ 
                                "leHolding' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable column. Test it with Isportfolio_codeNull and clear it with
            ''' Setportfolio_codeNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property portfolio_code() As String
                Get
                    Try 
                        ' A DBNull cell throws here, and the Catch below wraps it.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'portfolio_code' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                                "ing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal read without a Try. DBNull in this cell reaches the caller as
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property unit() As Decimal
                Get
                    ' CType from Object to Decimal succeeds only when the stored value converts to
                    ' Decimal at run time.
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.unitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.unitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: with 1.2500 stored, the getter returns 1.2500D. With DBNull stored,
            ''' Isaverage_navNull returns True and this getter throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property average_nav() As Decimal
                Get
                    Try 
                        ' Converts the boxed cell value to Decimal. DBNull fails and falls into
                        ' the Catch.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'average_nav' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                                "ing' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Decimal value cannot be Nothing, so clear the cell through
                    ' Setaverage_navNull instead.
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Wrapped like average_nav. Callers can test the row's IsNull on the table's
            ''' m_average_navColumn before reading.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_average_nav() As Decimal
                Get
                    Try 
                        ' On DBNull, this conversion throws and the Catch reports the column by
                        ' name.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_average_navColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'm_average_nav' in table 'sp_SELDALIXGenerateTrnClientAvailableHo"& _ 
                                "lding' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_average_navColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal read directly. It is exposed as a plain Decimal with no DBNull handling
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property total_inv_unit() As Decimal
                Get
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.total_inv_unitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.total_inv_unitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like total_inv_unit, this Decimal is read without a Try, so DBNull would raise
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property total_inv_amount() As Decimal
                Get
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.total_inv_amountColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.total_inv_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A direct Decimal read. The setter stores the value as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property m_total_inv_amount() As Decimal
                Get
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_total_inv_amountColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.m_total_inv_amountColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fund_sub_acc can hold DBNull. Its getter wraps the failed cast in
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fund_sub_acc() As String
                Get
                    Try 
                        ' DBNull in this cell fails the String conversion.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_sub_accColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'fund_sub_acc' in table 'sp_SELDALIXGenerateTrnClientAvailableHold"& _ 
                                "ing' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.fund_sub_accColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable audit-style column. Reading a DBNull value throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property created_by() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_byColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'created_by' in table 'sp_SELDALIXGenerateTrnClientAvailableHolding"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_byColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' created_at is typed Date. A DBNull cell cannot become a Date, so the getter throws
            ''' instead of returning a default date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property created_at() As Date
                Get
                    Try 
                        ' The run-time conversion to Date fails for DBNull and is caught below.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_atColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'created_at' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldin"& _ 
                                "g' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_atColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read as String, with DBNull reported as StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property created_ip() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_ipColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'created_ip' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldin"& _ 
                                "g' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.created_ipColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same nullable String pattern as created_by.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property updated_by() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_byColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'updated_by' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldin"& _ 
                                "g' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_byColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' updated_at is exposed as String here, so its cell value goes through a String
            ''' conversion rather than Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property updated_at() As String
                Get
                    Try 
                        ' A DBNull value makes this String conversion throw, and the Catch rewraps
                        ' it.
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_atColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'updated_at' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldin"& _ 
                                "g' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_atColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Nullable String. Reading DBNull throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property updated_ip() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_ipColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'updated_ip' in table 'sp_SELDALIXGenerateTrnClientAvailableHoldin"& _ 
                                "g' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.updated_ipColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' No Try wrapper. parcel_id is read directly, so DBNull would escape as
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property parcel_id() As String
                Get
                    Return CType(Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.parcel_idColumn),String)
                End Get
                Set
                    Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.parcel_idColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True when branch holds DBNull, so the branch getter is safe to call only
            ''' when this returns False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsbranchNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn)
            End Function
            
            ''' <summary>
            ''' Clears branch to DBNull through the indexer, with the usual change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetbranchNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.branchColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check this before reading dividend_instruction.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isdividend_instructionNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in dividend_instruction. Later reads throw until a value is set again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setdividend_instructionNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.dividend_instructionColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' True only for DBNull in payment_mode_code. An empty string reports False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Ispayment_mode_codeNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn)
            End Function
            
            ''' <summary>
            ''' Clears payment_mode_code by writing Convert.DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setpayment_mode_codeNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.payment_mode_codeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards reads of portfolio_code against the StrongTypingException path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isportfolio_codeNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in portfolio_code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setportfolio_codeNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.portfolio_codeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Needed because the Decimal property average_nav cannot show a missing value itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Isaverage_navNull() As Boolean
                Return Me.IsNull(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn)
            End Function
            
            ''' <summary>
            ''' The only way in this class to clear average_nav, since its setter takes a
            ''' non-nullable Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Setaverage_navNull()
                Me(Me.tablesp_SELDALIXGenerateTrnClientAvailableHolding.average_navColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
