' Typed DataSet row accessors that read and write the cells of two tables held by the enclosing
' DataSet: a fund view row and a cash position transaction row. Each property finds its cell
' through the row's typed table reference, whose column objects index the base DataRow. On get,
' CType converts the boxed cell value; on set, the value is handed to the DataRow indexer, which
' validates it. Fund view getters either wrap a failed cast in StrongTypingException or let it
' surface as it is, and paired Is...Null and Set...Null methods let callers test for or store
' DBNull before reading. The transaction row caches its typed table once in its constructor, so
' every accessor after that depends on that cast having succeeded.
Option Strict Off
Option Explicit On

Namespace RS_SysaVel
Partial Public Class DsProCshFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetCshMstFundViewRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The indexer returns Object, and CType converts it with Visual Basic's Decimal
        ''' conversion. For example, a cell holding 1250.75D comes back as 1250.75, while a DBNull
        ''' cell makes the conversion throw InvalidCastException. Call IsCostSCNull first whenever
        ''' the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                ' The Try surrounds only the conversion, so any InvalidCastException it raises is
                ' rethrown with the same fixed message, whatever value is actually stored.
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.CostSCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Passing e as the inner exception keeps the original conversion failure and
                    ' its stack, so a caller catching StrongTypingException can inspect
                    ' InnerException to see the source type.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer boxes the Decimal and lets DataRow apply the
                ' column's rules. Column change events fire, an Unchanged row becomes Modified,
                ' and a deleted row rejects the write with DeletedRowInaccessibleException. A
                ' Decimal cannot carry DBNull, so clearing this cell goes through SetCostSCNull
                ' instead.
                Me(Me.tableGetCshMstFundView.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell is converted to Short, so it must fit in -32768 to 32767. An out-of-range
        ''' numeric value would raise OverflowException from the conversion, and this Catch lets
        ''' that through because it handles only InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Short here leaves IsqKLSESectorNull returning False. Only
                ' SetqKLSESectorNull puts the cell back to DBNull.
                Me(Me.tableGetCshMstFundView.qKLSESectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter has no Try, so a DBNull cell surfaces as the bare InvalidCastException from
        ''' the Double conversion. A caller that only catches StrongTypingException will not catch
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                ' A cell holding 3.25 is returned as 3.25. Because CType on an Object uses Visual
                ' Basic's runtime conversion, a boxed Decimal 3.25D would also convert to the
                ' Double 3.25.
                Return CType(Me(Me.tableGetCshMstFundView.PriceColumn),Double)
            End Get
            Set
                Me(Me.tableGetCshMstFundView.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter is wrapped the same way as CostSC. A stored -420.10D returns -420.10, and a
        ''' DBNull cell becomes a StrongTypingException naming column UnGnL, so check IsUnGnLNull
        ''' first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.UnGnLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnGnL' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any Decimal, negative values included, goes straight to the indexer. No range
                ' check happens here, so any limits come only from the DataColumn and the table's
                ' constraints.
                Me(Me.tableGetCshMstFundView.UnGnLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell is read as a 32-bit Integer. A boxed 12 returns 12, and DBNull is reported
        ''' through StrongTypingException, so IsTTradeNull is the test to use before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TTrade() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.TTradeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TTrade' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCshMstFundView.TTradeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is read as Decimal, so fractional amounts keep their exact base-10 digits. A
        ''' stored 1.005D comes back unchanged, which the Double-typed Price cannot guarantee.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing 0 here does not mark the amount as absent: IsAccruedInterestNull returns
                ' True only for DBNull, so absence must be stored with SetAccruedInterestNull.
                Me(Me.tableGetCshMstFundView.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Even this String getter needs the wrap. Converting DBNull to String with CType throws
        ''' InvalidCastException rather than returning Nothing, so the Catch applies here too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCshMstFundView.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter has no Try, so a DBNull purchase date raises InvalidCastException directly
        ''' from the Date conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                ' The boxed DateTime is returned with the Kind it was stored with. This accessor
                ' performs no time-zone adjustment.
                Return CType(Me(Me.tableGetCshMstFundView.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tableGetCshMstFundView.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Double getter is also unwrapped, so a missing yield raises InvalidCastException
        ''' instead of StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tableGetCshMstFundView.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tableGetCshMstFundView.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A property with the same name on FoCshPositionTrnRow reads a different table. This one
        ''' goes through tableGetCshMstFundView, and a DBNull cell raises InvalidCastException
        ''' unwrapped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableGetCshMstFundView.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableGetCshMstFundView.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike qAssetClass, this String getter has no Try, so a DBNull cell surfaces as the raw
        ''' InvalidCastException from the string conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tableGetCshMstFundView.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tableGetCshMstFundView.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter converts to Short and reports DBNull as StrongTypingException naming
        ''' qIntSector. IsqIntSectorNull is the check that avoids the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.qIntSectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCshMstFundView.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The currency code is read as String with the same DBNull wrapping. A caller that needs a
        ''' fallback should test IsStockCurrencyNull rather than catch the exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCshMstFundView.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The sector name follows the wrapped String pattern, and IsSectorNameNull and
        ''' SetSectorNameNull form its null pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SectorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableGetCshMstFundView.SectorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SectorName' in table 'GetCshMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGetCshMstFundView.SectorNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull looks at the row's current or proposed value for the column and returns
        ''' True only when that value is DBNull. On a deleted row it throws
        ''' DeletedRowInaccessibleException instead of answering.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.StockNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            ' Convert.DBNull is the same object as DBNull.Value. Storing it is rejected with
            ' NoNullAllowedException when the column's AllowDBNull is False, and otherwise it
            ' marks the row as changed like any other write.
            Me(Me.tableGetCshMstFundView.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The test looks only at the UnitFaceValue cell, so it returns True for a freshly added
        ''' row whose column has no default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitFaceValueNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.UnitFaceValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitFaceValueNull()
            ' Storing DBNull goes through the indexer, so column change events fire just as they
            ' do for a value write.
            Me(Me.tableGetCshMstFundView.UnitFaceValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The result depends only on the FreezeUnit cell's current value and is independent of the
        ''' other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFreezeUnitNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.FreezeUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFreezeUnitNull()
            Me(Me.tableGetCshMstFundView.FreezeUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This test reports whether the MarketValueFC cell holds DBNull. It is the way to
        ''' distinguish an empty cell from one that holds zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueFCNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.MarketValueFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueFCNull()
            ' After this call, IsMarketValueFCNull returns True until a value is written to the
            ' column again.
            Me(Me.tableGetCshMstFundView.MarketValueFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check looks at the CostFC cell alone. CostSC has its own separate pair below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostFCNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.CostFCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostFCNull()
            Me(Me.tableGetCshMstFundView.CostFCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example sequence: after SetCostSCNull, this returns True and reading CostSC throws
        ''' StrongTypingException. After CostSC = 10D, it returns False and the read returns 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostSCNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.CostSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostSCNull()
            ' Clearing the cell is the only way to return CostSC to DBNull, because its setter
            ' accepts only a Decimal.
            Me(Me.tableGetCshMstFundView.CostSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for the qKLSESector getter: when it returns True, reading the property
        ''' would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqKLSESectorNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.qKLSESectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqKLSESectorNull()
            Me(Me.tableGetCshMstFundView.qKLSESectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before reading UnGnL. A True result means the property getter would fail
        ''' rather than return zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnGnLNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.UnGnLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnGnLNull()
            Me(Me.tableGetCshMstFundView.UnGnLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this returns True, reading TTrade throws. Code that wants a default count must
        ''' choose one itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTTradeNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.TTradeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTTradeNull()
            Me(Me.tableGetCshMstFundView.TTradeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This guard lets code tell a missing accrued interest amount apart from one explicitly
        ''' stored as zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.AccruedInterestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            Me(Me.tableGetCshMstFundView.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For this String column, this check is the only way to detect a missing value without an
        ''' exception, since the getter never returns Nothing for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.qAssetClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tableGetCshMstFundView.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This is the guard for the qIntSector getter, which throws StrongTypingException on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIntSectorNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.qIntSectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIntSectorNull()
            Me(Me.tableGetCshMstFundView.qIntSectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading StockCurrency when the currency may be unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tableGetCshMstFundView.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A True result means SectorName would throw if read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSectorNameNull() As Boolean
            Return Me.IsNull(Me.tableGetCshMstFundView.SectorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSectorNameNull()
            ' After this write, IsSectorNameNull returns True until SectorName is assigned again.
            Me(Me.tableGetCshMstFundView.SectorNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FoCshPositionTrnRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, so rows are created through the
        ''' owning table's row-building path, such as NewRow or loading, rather than by outside
        ''' callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because it binds the row to its table and
            ' record from the builder. Me.Table on the next line relies on that binding.
            MyBase.New(rb)
            ' The typed table is cached once here, and every accessor below dereferences it. If
            ' the builder's table is not a FoCshPositionTrnDataTable, the cast throws
            ' InvalidCastException and no row is produced.
            Me.tableFoCshPositionTrn = CType(Me.Table,FoCshPositionTrnDataTable)
        End Sub
        
        ''' <summary>
        ''' None of this class's getters wrap the conversion, so a DBNull cell in any column raises
        ''' InvalidCastException directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshTrnID() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.qCshTrnIDColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.qCshTrnIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The settle group is read as a String, and a DBNull cell raises InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.SettleGroupColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.SettleGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The transaction code is returned exactly as stored, with no trimming or case change in
        ''' this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.qTrnCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell is converted to Short, so a stored value outside -32768 to 32767 would raise
        ''' OverflowException from the conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.qTranMethodColumn),Short)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.qTranMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rate is a binary Double, so a value such as 0.1 is held as its nearest binary
        ''' approximation. The money columns below use Decimal instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rate() As Double
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.RateColumn),Double)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.RateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the stored principal's exact base-10 digits. For example, 1000000.01D
        ''' reads back unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityPrinciple() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.MaturityPrincipleColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.MaturityPrincipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Face value is read as Decimal with no rounding applied by this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FaceValue() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.FaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.FaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cost is a Decimal like FaceValue. This accessor does not derive either value from the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.CostColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.CostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The settlement currency is a plain String, and it is not checked against any currency
        ''' list here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettCurrency() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.SettCurrencyColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.SettCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each proceeds column is read independently. Nothing in this accessor ties
        ''' LiquidityProceed to Proceed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LiquidityProceed() As Decimal
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.LiquidityProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.LiquidityProceedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Proceed() As Decimal
            Get
                ' The value comes straight from the Proceed cell as Decimal, and DBNull raises
                ' InvalidCastException.
                Return CType(Me(Me.tableFoCshPositionTrn.ProceedColumn),Decimal)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.ProceedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TradeDate, ValueDate, PayDate and MaturityDate are read and written independently. These
        ''' accessors enforce no ordering among the four dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.TradeDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.TradeDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value date is returned as the stored DateTime, including any time-of-day part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.ValueDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.ValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This getter converts the PayDate cell to Date. A DBNull cell raises
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.PayDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.PayDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property reads this table's own MaturityDate column through tableFoCshPositionTrn,
        ''' not the fund view column of the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cash type is returned as a String with no validation in this accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshType() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.qCshTypeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.qCshTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The account number is kept as a String, so leading zeros survive a round trip.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SourceBankAccNo() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.SourceBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.SourceBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The rate is a Double. In Visual Basic, multiplying it by a Decimal such as Cost yields a
        ''' Double, which gives up Decimal's exact digits unless the result is converted back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRateSF() As Double
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.ExchgRateSFColumn),Double)
            End Get
            Set
                Me(Me.tableFoCshPositionTrn.ExchgRateSFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The custodian code is read as a String, and DBNull raises InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CustodianCode() As String
            Get
                Return CType(Me(Me.tableFoCshPositionTrn.CustodianCodeColumn),String)
            End Get
            Set
                ' The write goes through the indexer, so column events fire and the row's state
                ' changes as it does for the other setters.
                Me(Me.tableFoCshPositionTrn.CustodianCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
