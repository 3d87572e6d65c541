Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_GarleNo
Partial Public Class DsProBndBo
    Inherits DataSet
    
    Partial Public Class sp_RPTMSTTRNDetailsRow
        Inherits DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these members, so an exception raised
        ''' inside them is shown at the calling line.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYTDUnrealisedAmortAccreNull()
            ' Convert.DBNull is the same object as DBNull.Value. After this call the column reads
            ' as empty and IsNull on it returns True. A cleared amount is not zero, so totals over
            ' these rows have to skip it or treat it as missing.
            Me(Me.tablesp_RPTMSTTRNDetails.YTDUnrealisedAmortAccreColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Together with SetYTDAccruedInterestNull below, this is one of the paired test and clear
        ''' helpers that make up the rest of this class. The test looks only for DBNull, so a stored
        ''' 0 returns False. A caller that treats zero and missing alike has to check both.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYTDAccruedInterestNull() As Boolean
            ' IsNull reads the row's current values. On a row that has been deleted it throws
            ' DeletedRowInaccessibleException instead of returning, and the typed getters do the
            ' same.
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.YTDAccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' The write goes through the row indexer, so it raises ColumnChanging and ColumnChanged
        ''' and moves an Unchanged row to Modified, just as storing a number would. RejectChanges on
        ''' a row that was Unchanged before this call puts the old value back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYTDAccruedInterestNull()
            ' If the column has AllowDBNull set to False, this assignment throws
            ' NoNullAllowedException. On a Deleted row it throws DeletedRowInaccessibleException.
            Me(Me.tablesp_RPTMSTTRNDetails.YTDAccruedInterestColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A Date has no empty value of its own, so this test is what tells a missing purchase date
        ''' from a real one. CType of DBNull to Date throws InvalidCastException, so any code that
        ''' converts the column itself has to make this test first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseDateNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.PurchaseDateColumn)
        End Function
        
        ''' <summary>
        ''' Clearing is not the same as storing Date.MinValue. After this call IsPurchaseDateNull
        ''' returns True, while a stored MinValue would read back as an ordinary date and return
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseDateNull()
            ' A Detached row, one that has been made but not yet added to its table, accepts this
            ' write too and stays Detached.
            Me(Me.tablesp_RPTMSTTRNDetails.PurchaseDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit this test reads the proposed value. A SetPurchaseYTMNull
        ''' made inside the same edit therefore already returns True here, and CancelEdit makes it
        ''' False again if the column held a number before the edit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseYTMNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.PurchaseYTMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseYTMNull()
            Me(Me.tablesp_RPTMSTTRNDetails.PurchaseYTMColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row filter or Select expression of the form Coupon IS NULL picks out exactly the rows
        ''' this returns True for. Coupon = 0 leaves them out, because a comparison with DBNull is
        ''' never true in a DataColumn expression.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCouponNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.CouponColumn)
        End Function
        
        ''' <summary>
        ''' DataTable.Compute with Avg skips cleared rows and divides by the count of rows that hold
        ''' a value. For example, Coupon values 4, cleared and 6 average to 5, not 10/3.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCouponNull()
            Me(Me.tablesp_RPTMSTTRNDetails.CouponColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' In a DataView sorted ascending on PriceCurr, rows this returns True for come before
        ''' every row that holds a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriceCurrNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.PriceCurrColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriceCurrNull()
            Me(Me.tablesp_RPTMSTTRNDetails.PriceCurrColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The result depends only on whether DBNull is stored, never on the string's content, so a
        ''' rating made only of spaces counts as present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.RatingColumn)
        End Function
        
        ''' <summary>
        ''' DataSet.WriteXml leaves out the element for a column holding DBNull, so a cleared Rating
        ''' is written as no Rating element at all. While the column's default stays DBNull, ReadXml
        ''' turns that missing element back into DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatingNull()
            Me(Me.tablesp_RPTMSTTRNDetails.RatingColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' RatingAgency is tested apart from Rating, so a row can hold a rating with no agency, or
        ''' an agency with no rating.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRatingAgencyNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.RatingAgencyColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRatingAgencyNull()
            Me(Me.tablesp_RPTMSTTRNDetails.RatingAgencyColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Compute with Count over SectorName counts only the rows where this returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSectorNameNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.SectorNameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSectorNameNull()
            Me(Me.tablesp_RPTMSTTRNDetails.SectorNameColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull with a DataColumn from another table throws ArgumentException. Passing the column
        ''' object avoids the name lookup that the IsNull(String) overload does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCDescNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.ACCDescColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCDescNull()
            Me(Me.tablesp_RPTMSTTRNDetails.ACCDescColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnitFaceValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.UnitFaceValueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnitFaceValueNull()
            Me(Me.tablesp_RPTMSTTRNDetails.UnitFaceValueColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' CostSC and CostFC each have their own test and clear helper. Clearing one leaves the
        ''' other as it was, so a row can hold one cost and DBNull for the other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostSCNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.CostSCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostSCNull()
            Me(Me.tablesp_RPTMSTTRNDetails.CostSCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This sees the row's default version only. To learn whether CostFC was empty before an
        ''' edit, on a row that has an original version, call IsNull with the column and
        ''' DataRowVersion.Original.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostFCNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.CostFCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostFCNull()
            Me(Me.tablesp_RPTMSTTRNDetails.CostFCColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Sum through DataTable.Compute ignores cleared AmortAccreation values, and it returns
        ''' DBNull rather than 0 when every row is cleared.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.AmortAccreationColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            ' As with the other clear helpers, this stores DBNull and not 0. A report that adds
            ' AmortAccreation across rows must test IsAmortAccreationNull first.
            Me(Me.tablesp_RPTMSTTRNDetails.AmortAccreationColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' UnrealisedGainsExchg and UnrealisedGainsStock are tested and cleared separately.
        ''' Clearing one leaves the other as it was, so adding the two needs both tests.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnrealisedGainsExchgNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsExchgColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnrealisedGainsExchgNull()
            Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsExchgColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUnrealisedGainsStockNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsStockColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUnrealisedGainsStockNull()
            Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsStockColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' LastMarketValue and the other amounts here are each cleared on their own. Clearing one
        ''' never touches another column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastMarketValueNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.LastMarketValueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastMarketValueNull()
            Me(Me.tablesp_RPTMSTTRNDetails.LastMarketValueColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' AccruedInterest and LastYearAccrInt are separate columns and a row can have one without
        ''' the other. A change between the two can be worked out only when both tests return False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.AccruedInterestColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            ' After this call, IsAccruedInterestNull returns True. Reading the column through the
            ' untyped indexer returns DBNull.Value, not 0.
            Me(Me.tablesp_RPTMSTTRNDetails.AccruedInterestColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLastYearAccrIntNull() As Boolean
            Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.LastYearAccrIntColumn)
        End Function
        
        ''' <summary>
        ''' In Visual Basic, Nothing assigned to a numeric variable becomes 0, so a numeric value
        ''' cannot stand for missing. Only storing DBNull, as here, makes the column read as
        ''' missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLastYearAccrIntNull()
            Me(Me.tablesp_RPTMSTTRNDetails.LastYearAccrIntColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetBndMstFundViewRow
        Inherits DataRow
        
        ''' <summary>
        ''' DataRowBuilder has no public constructor, so this runs only when a DataTable builds a
        ''' row, as in NewRow or while a table is filled. The row starts Detached and holds the
        ''' table's default values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor sets Me.Table from rb, so this line has to follow MyBase.New.
            ' The CType throws InvalidCastException if the owning table is not
            ' sp_GetBndMstFundViewDataTable, and then no row is built. Every property below reads
            ' its column object from this field.
            Me.tablesp_GetBndMstFundView = CType(Me.Table,sp_GetBndMstFundViewDataTable)
        End Sub
        
        ''' <summary>
        ''' Every property in this class keeps its value in the table's column storage, not in a
        ''' field of the row. Two reads of MaturityDate therefore see any change made in between
        ''' through the untyped indexer, and during BeginEdit the getter returns the proposed value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                ' This getter has no Try, so a DBNull MaturityDate makes CType throw a plain
                ' InvalidCastException rather than StrongTypingException. A caller that catches
                ' only StrongTypingException will miss it. qStockCode, PurchaseYTM, ValueYTM,
                ' qMasterID and PurchaseDate behave the same way.
                Return CType(Me(Me.tablesp_GetBndMstFundView.MaturityDateColumn),Date)
            End Get
            Set
                ' The row indexer converts value to the column's DataType. It raises
                ' ColumnChanging and ColumnChanged, and it marks an Unchanged row as Modified. A
                ' value that cannot be stored throws ArgumentException and the old value stays.
                Me(Me.tablesp_GetBndMstFundView.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored String reference. String is immutable, so changing the
        ''' result cannot alter the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablesp_GetBndMstFundView.qStockCodeColumn),String)
            End Get
            Set
                ' If the column has a MaxLength set, a longer string throws ArgumentException
                ' here.
                Me(Me.tablesp_GetBndMstFundView.qStockCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    ' CType on DBNull throws InvalidCastException, and the Catch rethrows it as
                    ' StrongTypingException with the first exception kept as InnerException. Only
                    ' InvalidCastException is wrapped; any other exception passes through
                    ' unchanged. Test the column with IsNull before reading it when it may be
                    ' empty.
                    Return CType(Me(Me.tablesp_GetBndMstFundView.StockNameColumn),String)
                Catch e As InvalidCastException
                    ' The message names both the column and the table, which lets a log line point
                    ' to the exact empty field.
                    Throw New StrongTypingException("The value for column 'StockName' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.StockNameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.UnitFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'sp_GetBndMstFundView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' The setter parameter is Decimal, so a Double passed by a caller is converted at
                ' the call site under Option Strict Off, before the row sees it.
                Me(Me.tablesp_GetBndMstFundView.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Double
            Get
                Try 
                    ' MarketValueFC is Double while CostFC and CostSC are Decimal, so a gain
                    ' worked out from these is a mixed Double and Decimal sum.
                    Return CType(Me(Me.tablesp_GetBndMstFundView.MarketValueFCColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'sp_GetBndMstFundView' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Double.NaN and the infinities reach storage unchanged, because this setter does
                ' no range check.
                Me(Me.tablesp_GetBndMstFundView.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic an expression that mixes Decimal and Double has type Double.
        ''' MarketValueFC minus CostFC is therefore a Double: with 100.3 and 100.1 the result is
        ''' 0.20000000000000284, not 0.2. Converting the Double to Decimal before subtracting keeps
        ''' the exact 0.2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.CostFCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostFC' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.CostFCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Try 
                    ' CostSC and CostFC are both Decimal. CType also accepts a stored Double or
                    ' Integer here, because Option Strict Off converts at run time instead of
                    ' failing.
                    Return CType(Me(Me.tablesp_GetBndMstFundView.CostSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostSC' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AvgCost and AvgCostSC are separate stored columns. No code in this class derives either
        ''' one from CostFC, CostSC or TTrade, so changing a cost leaves both averages as they were
        ''' until something writes them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.AvgCostColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AvgCost' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.AvgCostColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AvgCostSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.AvgCostSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AvgCostSC' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.AvgCostSCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    ' Under Option Strict Off this CType runs through the Visual Basic runtime
                    ' conversion. If the column ever holds a wider integer, a value outside
                    ' -32768..32767 (such as 40000) raises OverflowException. The Catch below does
                    ' not wrap that exception. qIntSector reads the same way.
                    Return CType(Me(Me.tablesp_GetBndMstFundView.qKLSESectorColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qKLSESector' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                ' The parameter is Short, so a caller's Integer is narrowed before this setter
                ' runs. Under Option Strict Off a value such as 40000 throws OverflowException at
                ' the call, and the row is not touched.
                Me(Me.tablesp_GetBndMstFundView.qKLSESectorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.qIntSectorColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qIntSector' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.qIntSectorColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Price() As Double
            Get
                Try 
                    ' Price, MarketValueFC, PVBP, PurchaseYTM and ValueYTM are Double, while the
                    ' costs, AvgCost, UnGnL and AccruedInterest are Decimal. Option Strict Off
                    ' lets the two types mix without any cast. Double cannot hold most decimal
                    ' fractions exactly: 0.1 + 0.2 gives 0.30000000000000004 as Double but exactly
                    ' 0.3 as Decimal. Mixed results can therefore differ in the last digits from a
                    ' pure Decimal sum.
                    Return CType(Me(Me.tablesp_GetBndMstFundView.PriceColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Price' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing Price changes no other column here, including MarketValueFC.
                Me(Me.tablesp_GetBndMstFundView.PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' UnGnL is held as its own Decimal value and is not recomputed from Price or the costs
        ''' when read. It reflects whatever was last loaded or written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnGnL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.UnGnLColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnGnL' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.UnGnLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TTrade() As Integer
            Get
                Try 
                    ' If the column ever holds a fractional value, CType to Integer rounds half to
                    ' even: 2.5 becomes 2 and 3.5 becomes 4. A value beyond the Integer range
                    ' raises OverflowException, which is not wrapped. Tenor reads the same way.
                    Return CType(Me(Me.tablesp_GetBndMstFundView.TTradeColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TTrade' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.TTradeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike qStockCode and qMasterID, this String getter sits inside a Try, so a DBNull asset
        ''' class surfaces as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.qAssetClassColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssetClass' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.qAssetClassColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                ' PurchaseYTM is read without a Try, like MaturityDate, so DBNull here surfaces as
                ' InvalidCastException.
                Return CType(Me(Me.tablesp_GetBndMstFundView.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.PurchaseYTMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablesp_GetBndMstFundView.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This row and sp_RPTMSTTRNDetailsRow both have an AccruedInterest column, but the two
        ''' rows belong to different tables and do not share storage.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.AccruedInterestColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AccruedInterest' in table 'sp_GetBndMstFundView' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.AccruedInterestColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' qMasterID has no Try, so an empty value throws InvalidCastException and not
                ' StrongTypingException.
                Return CType(Me(Me.tablesp_GetBndMstFundView.qMasterIDColumn),String)
            End Get
            Set
                ' If this column belongs to a primary key or unique constraint of the table, a
                ' duplicate value throws ConstraintException while constraints are enforced.
                Me(Me.tablesp_GetBndMstFundView.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date read here keeps whatever Kind the column stores, and this getter does no
        ''' time-zone conversion. Subtracting PurchaseDate from MaturityDate gives a TimeSpan whose
        ''' Days property is the whole-day count between the two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablesp_GetBndMstFundView.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tenor is an Integer column read on its own. It is not computed from PurchaseDate and
        ''' MaturityDate in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tenor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.TenorColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Tenor' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBndMstFundView.TenorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PVBP is a Double like Price, so it carries the same binary rounding. A DBNull PVBP
        ''' raises StrongTypingException, as with the other getters wrapped in a Try.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PVBP() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBndMstFundView.PVBPColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PVBP' in table 'sp_GetBndMstFundView' is DBNull.", e)
                End Try
            End Get
            Set
                ' Outside BeginEdit, each setter in this class also raises RowChanged on its own.
                ' Inside BeginEdit and EndEdit, the row raises RowChanged once, at EndEdit.
                Me(Me.tablesp_GetBndMstFundView.PVBPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
