' Exposes one row of the sp_RPTMSTTRNDetails table as typed properties and null helpers, built on
' the untyped DataRow indexer. Each property reads and writes its cell through the DataColumn
' object supplied by the owning table in tablesp_RPTMSTTRNDetails, and converts the boxed value
' with CType. A DBNull cell cannot be converted, so every getter except MaturityDate wraps that
' failure in a StrongTypingException. The Is...Null functions test a cell for DBNull and the
' Set...Null subs store it, so callers should test a nullable column before reading its property.
Imports System.Xml.Serialization

Namespace RS_GarleNo

    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet

        Partial Public Class sp_RPTMSTTRNDetailsRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' MTDRealisedGnL reads the cell as Decimal. If the cell holds 1250.75, the getter
            ''' returns 1250.75D. If the cell holds DBNull, the caller gets a StrongTypingException.
            ''' Check IsMTDRealisedGnLNull first whenever the stored procedure can leave this column
            ''' empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDRealisedGnL() As Decimal
                Get
                    ' The Try exists only to turn the InvalidCastException raised for a DBNull
                    ' cell into the typed-dataset exception. Any other failure from the indexer,
                    ' such as a row that is deleted or detached, passes through unchanged.
                    Try 
                        ' The indexer returns Object, and CType from Object to Decimal uses Visual
                        ' Basic's runtime conversion. A boxed numeric converts, but DBNull does
                        ' not, which is what sends control to the Catch.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedGnLColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception. A
                        ' handler that catches StrongTypingException still sees the underlying
                        ' conversion error.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MTDRealisedGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the DataRow indexer converts the value to the column's
                    ' DataType and raises the table's ColumnChanging and ColumnChanged events. On
                    ' an attached row whose RowState is Unchanged, the state moves to Modified, so
                    ' a later adapter Update treats the row as changed.
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedGnLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MTDRealisedFXGnL uses the same Decimal read-and-wrap pattern. Its null test is
            ''' IsMTDRealisedFXGnLNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDRealisedFXGnL() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedFXGnLColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MTDRealisedFXGnL' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing to this Decimal property stores 0D, not DBNull, because
                    ' Nothing for a value type is its default. Use SetMTDRealisedFXGnLNull to
                    ' clear the cell.
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedFXGnLColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MTDRealisedAmortAccre reads as Decimal and has its own null test and setter,
            ''' IsMTDRealisedAmortAccreNull and SetMTDRealisedAmortAccreNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDRealisedAmortAccre() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAmortAccreColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message is written as two constant strings joined with &, so the
                        ' text is one continuous sentence. The break falls mid-word only because
                        ' of line length.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MTDRealisedAmortAccre' in table 'sp_RPTMSTTRNDetails' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAmortAccreColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MTDRealisedAccInt reads as Decimal. A caller can test it with
            ''' IsMTDRealisedAccIntNull before reading to avoid the exception path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MTDRealisedAccInt() As Decimal
                Get
                    Try 
                        ' A cell holding, for example, 42.10 comes back as 42.10D. Decimal keeps
                        ' the scale of a boxed Decimal, so trailing zeros survive the cast.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAccIntColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MTDRealisedAccInt' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAccIntColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' YTDUnrealisedAmortAccre reads as Decimal. IsYTDUnrealisedAmortAccreNull, at the end
            ''' of this class, is its null test.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property YTDUnrealisedAmortAccre() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.YTDUnrealisedAmortAccreColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' This is one message split across two literals. The exception text names
                        ' the column exactly as the table defines it.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'YTDUnrealisedAmortAccre' in table 'sp_RPTMSTTRNDetails' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.YTDUnrealisedAmortAccreColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' YTDAccruedInterest reads the cell as Decimal and throws StrongTypingException when
            ''' the cell is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property YTDAccruedInterest() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.YTDAccruedInterestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The single period after DBNull is the tail of the same message literal.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'YTDAccruedInterest' in table 'sp_RPTMSTTRNDetails' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.YTDAccruedInterestColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' PurchaseDate reads the cell as Date. CType from a boxed DateTime returns it
            ''' unchanged, while DBNull leads to the StrongTypingException below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.PurchaseDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseDate' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing here stores DateTime.MinValue (1 January of year 1), not
                    ' DBNull, because that is the default Date value.
                    Me(Me.tablesp_RPTMSTTRNDetails.PurchaseDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' PurchaseYTM is exposed as Double, unlike the Decimal money columns above. Values are
            ''' binary floating point, so decimal fractions such as 0.1 are held only approximately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        ' CType to Double uses the same runtime conversion. A boxed Double passes
                        ' straight through, and DBNull raises the InvalidCastException caught
                        ' below.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.PurchaseYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value is converted to the column's DataType on assignment. If that type
                    ' cannot take the Double, the indexer throws instead of storing it.
                    Me(Me.tablesp_RPTMSTTRNDetails.PurchaseYTMColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Coupon follows the Double pattern of PurchaseYTM. A cell holding 5.25 returns 5.25,
            ''' and a DBNull cell throws StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Coupon() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.CouponColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Coupon' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing stores 0.0, not DBNull.
                    Me(Me.tablesp_RPTMSTTRNDetails.CouponColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' PriceCurr is also read as Double through the same convert-or-throw steps.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.PriceCurrColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PriceCurr' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.PriceCurrColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' Rating reads the cell as String. A DBNull cell is reported as a
            ''' StrongTypingException, not returned as Nothing or an empty string, so a caller
            ''' wanting a blank must check for DBNull itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Rating() As String
                Get
                    Try 
                        ' CType from Object to String returns a stored string as-is. The Catch
                        ' handles the case where the conversion fails.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.RatingColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Rating' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.RatingColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' RatingAgency follows the same String pattern as Rating, including the exception on a
            ''' DBNull cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RatingAgency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.RatingAgencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'RatingAgency' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.RatingAgencyColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' SectorName reads the cell as String through the table's SectorNameColumn and wraps a
            ''' failed conversion in StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SectorName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.SectorNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SectorName' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.SectorNameColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' ACCDesc is a String column read and written with the same indexer pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ACCDesc() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.ACCDescColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ACCDesc' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_RPTMSTTRNDetails.ACCDescColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' UnitFaceValue reads as Decimal. Its setter names its parameter explicitly, which in
            ''' Visual Basic means the same as the bare Set used above: the parameter is called
            ''' value and has the property's type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property UnitFaceValue() As Decimal
                Get
                    Try
                        ' A cell holding 1000 returns 1000D. A DBNull cell goes to the Catch and
                        ' is rethrown as StrongTypingException.
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.UnitFaceValueColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnitFaceValue' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    ' Writes the Decimal through the indexer, with the same type conversion,
                    ' change events and RowState update as the other setters.
                    Me(Me.tablesp_RPTMSTTRNDetails.UnitFaceValueColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CostSC reads as Decimal with the same DBNull-to-StrongTypingException handling.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CostSC() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.CostSCColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostSC' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablesp_RPTMSTTRNDetails.CostSCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' CostFC uses the Decimal read-and-wrap pattern of CostSC, against its own column
            ''' object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property CostFC() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.CostFCColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message text names CostFC, so a failure can be traced to this column
                        ' even when several Decimal cells are read in one expression.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CostFC' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablesp_RPTMSTTRNDetails.CostFCColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' AmortAccreation reads as Decimal. Reading it on a row where the cell is DBNull
            ''' throws rather than returning 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AmortAccreation() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.AmortAccreationColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablesp_RPTMSTTRNDetails.AmortAccreationColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' UnrealisedGainsExchg reads as Decimal and raises StrongTypingException for a DBNull
            ''' cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property UnrealisedGainsExchg() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsExchgColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' This is one message split over two literals; the resulting text ends in
                        ' "DBNull."
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'sp_RPTMSTTRNDetails' is DBNul"& _
                                "l.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsExchgColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' UnrealisedGainsStock follows the same Decimal pattern, using its own column object
            ''' from the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property UnrealisedGainsStock() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsStockColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'sp_RPTMSTTRNDetails' is DBNu"& _
                                "ll.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablesp_RPTMSTTRNDetails.UnrealisedGainsStockColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastMarketValue reads as Decimal. A stored 98765.43 comes back as 98765.43D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property LastMarketValue() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.LastMarketValueColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastMarketValue' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    ' Writing 0 here stores a real zero, not DBNull, and the cell then reads back
                    ' as 0 without raising an exception.
                    Me(Me.tablesp_RPTMSTTRNDetails.LastMarketValueColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' AccruedInterest reads as Decimal and follows the convert-or-StrongTypingException
            ''' steps of the other money columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property AccruedInterest() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.AccruedInterestColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablesp_RPTMSTTRNDetails.AccruedInterestColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' LastYearAccrInt reads as Decimal. A DBNull cell produces StrongTypingException with
            ''' the InvalidCastException inside.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property LastYearAccrInt() As Decimal
                Get
                    Try
                        Return CType(Me(Me.tablesp_RPTMSTTRNDetails.LastYearAccrIntColumn), Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LastYearAccrInt' in table 'sp_RPTMSTTRNDetails' is DBNull.", e)
                    End Try
                End Get
                Set(ByVal value As Decimal)
                    Me(Me.tablesp_RPTMSTTRNDetails.LastYearAccrIntColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' MaturityDate reads as Date but has no Try block. For a DBNull cell, the
            ''' InvalidCastException from CType reaches the caller directly, so a handler that
            ''' catches only StrongTypingException does not see it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Property MaturityDate() As Date
                Get
                    ' The conversion runs on every read, so each call re-reads the current cell
                    ' value instead of using a cached one.
                    Return CType(Me(Me.tablesp_RPTMSTTRNDetails.MaturityDateColumn), Date)
                End Get
                Set(ByVal value As Date)
                    ' Assigning Nothing stores DateTime.MinValue, which then reads back as a real
                    ' date, not as a missing one.
                    Me(Me.tablesp_RPTMSTTRNDetails.MaturityDateColumn) = value
                End Set
            End Property

            ''' <summary>
            ''' IsInvTypeNull returns True only when the InvType cell holds DBNull. It reads through
            ''' the same column object the property uses, so no conversion takes place and it never
            ''' throws the cast exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsInvTypeNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.InvTypeColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetInvTypeNull()
                ' Convert.DBNull is the DBNull.Value singleton. If the column does not allow
                ' DBNull, the indexer raises an exception instead of storing it.
                Me(Me.tablesp_RPTMSTTRNDetails.InvTypeColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsBondDescNull reports whether BondDesc is DBNull, letting a caller choose a
            ''' fallback before reading the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBondDescNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.BondDescColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBondDescNull()
                ' Clears BondDesc to DBNull. A later IsBondDescNull call then returns True until a
                ' value is written again.
                Me(Me.tablesp_RPTMSTTRNDetails.BondDescColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsAssetClassNull tests the AssetClass cell for DBNull without reading or converting
            ''' its value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAssetClassNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.AssetClassColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAssetClassNull()
                ' Stores DBNull in AssetClass through the indexer, which raises the same change
                ' events and RowState update as an ordinary write.
                Me(Me.tablesp_RPTMSTTRNDetails.AssetClassColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDUnrealisedGnLNull checks the MTDUnrealisedGnL cell. Like the other Is...Null
            ''' functions, it is a plain DBNull test with no conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDUnrealisedGnLNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedGnLColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDUnrealisedGnLNull()
                ' Marks MTDUnrealisedGnL as DBNull, which is different from writing 0.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedGnLColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDUnrealisedFxGnLNull returns True when the MTDUnrealisedFxGnL cell is DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDUnrealisedFxGnLNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedFxGnLColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDUnrealisedFxGnLNull()
                ' Writes DBNull into MTDUnrealisedFxGnL. This is the only way to store null
                ' through this row type, since the value-typed properties turn Nothing into a
                ' default value.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedFxGnLColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDUnrealisedAmortAccreNull tests the MTDUnrealisedAmortAccre cell for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDUnrealisedAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedAmortAccreColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDUnrealisedAmortAccreNull()
                ' Clears MTDUnrealisedAmortAccre to DBNull through the row indexer.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDUnrealisedAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDAccruedInterestNull reports whether MTDAccruedInterest holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDAccruedInterestNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDAccruedInterestColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDAccruedInterestNull()
                ' Stores DBNull in MTDAccruedInterest, subject to the column allowing nulls.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDAccruedInterestColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDECLNull tests the MTDECL cell for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDECLNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDECLColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDECLNull()
                ' Sets MTDECL to DBNull, so IsMTDECLNull returns True afterwards.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDECLColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDRealisedGnLNull is the guard for the MTDRealisedGnL getter. For example, If Not
            ''' row.IsMTDRealisedGnLNull() Then total += row.MTDRealisedGnL skips empty cells
            ''' instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDRealisedGnLNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDRealisedGnLColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDRealisedGnLNull()
                ' After this call, reading MTDRealisedGnL throws StrongTypingException until a
                ' Decimal is assigned again.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedGnLColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDRealisedFXGnLNull guards the MTDRealisedFXGnL getter in the same way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDRealisedFXGnLNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDRealisedFXGnLColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDRealisedFXGnLNull()
                ' Clears MTDRealisedFXGnL to DBNull, which assigning Nothing to the Decimal
                ' property cannot do.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedFXGnLColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDRealisedAmortAccreNull tells a caller whether reading MTDRealisedAmortAccre
            ''' would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDRealisedAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAmortAccreColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDRealisedAmortAccreNull()
                ' After this call, MTDRealisedAmortAccre reads fail with StrongTypingException
                ' until the cell is set again.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAmortAccreColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsMTDRealisedAccIntNull is the DBNull test for the MTDRealisedAccInt getter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMTDRealisedAccIntNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAccIntColumn)
            End Function

            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMTDRealisedAccIntNull()
                ' Stores DBNull in MTDRealisedAccInt, distinct from a stored 0D that would read
                ' back normally.
                Me(Me.tablesp_RPTMSTTRNDetails.MTDRealisedAccIntColumn) = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' IsYTDUnrealisedAmortAccreNull tests the cell read by YTDUnrealisedAmortAccre, so a
            ''' True result means that getter would throw StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsYTDUnrealisedAmortAccreNull() As Boolean
                Return Me.IsNull(Me.tablesp_RPTMSTTRNDetails.YTDUnrealisedAmortAccreColumn)
            End Function

        End Class

    End Class

End Namespace
