' Gives typed, per-column access to rows of two tables inside the DsProGenBo DataSet: one row
' class with accrual, amortisation, diminution, pricing and audit columns, and one with master,
' fund, stock and date columns. Each property reads by indexing the row with a column object held
' on the row's typed table field and casting the boxed value with CType, and writes by assigning
' back through the same indexer, so DataRow's change tracking and column events apply to every
' write. Six columns of the first row class are treated as nullable: their getters turn a DBNull
' cast failure into StrongTypingException, and each has an IsXNull and SetXNull pair. The second
' row class's constructor must finish before any of its properties are used, since it caches the
' typed table they index through.
Namespace RS_SysaVel
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectPerfAttrDataRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads AccruedInterest as Decimal. A DBNull in the cell makes the CType fail with
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' inner exception, so callers should test IsAccruedInterestNull before reading.
        ''' DebuggerNonUserCode makes the debugger step over this accessor by default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    ' Indexing by the DataColumn object reads the row's default version; on a
                    ' deleted row that read raises DeletedRowInaccessibleException, which passes
                    ' through because the Catch only handles InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pLorvoVexPositionMstHstSelectPerfAttrD"& _ 
                            "ata' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer raises the table's ColumnChanging and
                ' ColumnChanged events and moves an Unchanged attached row to Modified. Writing a
                ' Decimal also replaces an earlier DBNull, so IsAccruedInterestNull returns False
                ' afterwards.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of DRAccruedInt with no DBNull handling: a DBNull value makes CType throw
        ''' InvalidCastException straight to the caller, and this row exposes no IsNull helper for
        ''' this column to check first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written exactly like DRAccruedInt, including the bare InvalidCastException when
        ''' the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second nullable Decimal, handled like AccruedInterest: a DBNull read becomes
        ''' StrongTypingException, and IsAmortAccreationNull with SetAmortAccreationNull is its null
        ''' API.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pLorvoVexPositionMstHstSelectPerfAttr"& _ 
                            "Data' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any Decimal written here clears a previous SetAmortAccreationNull; for example,
                ' assigning 0D stores a real zero, and IsAmortAccreationNull then returns False
                ' rather than treating zero as missing.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor with no Try block, so a DBNull in this column surfaces as
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as DRAmortAccre, reading and writing its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike AccruedInterest and AmortAccreation, this Decimal getter has no Try block and no
        ''' IsNull pair, so a DBNull here reaches the caller as a bare InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String accessor; a DBNull read throws InvalidCastException from the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.DRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same behaviour as DRDiminution for its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor with no null handling; the value is returned as stored, with no trimming
        ''' or formatting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBankAccNo() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qBankAccNoColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qBankAccNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the column as Short, whose range is -32768 to 32767; a DBNull read throws
        ''' InvalidCastException, and a value outside that range cannot be returned through this
        ''' property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as Double, so it is compared and sorted with binary floating point rather than
        ''' Decimal arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; a DBNull read throws InvalidCastException from the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer accessor with no null check; a DBNull read throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor with no null handling: a DBNull cell cannot be mapped to a default Date
        ''' and throws InvalidCastException instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read and written like LCD, with the same InvalidCastException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor; a DBNull read throws InvalidCastException from the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor without a Try block, so unlike AccruedInterest a DBNull here surfaces
        ''' as a bare InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern as ExFaceValue for its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern as ExPreAcq for its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor with no null handling, read and written like ExPreAcqSC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.PreAcqSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor; writes go through the indexer and so raise column change events like
        ''' every other setter here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TestValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor with no null check; a DBNull read throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as Integer, so any flag meaning rests on the stored integer itself; a DBNull read
        ''' throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double rather than Decimal, so values carry binary rounding; for example 0.1 plus 0.2
        ''' gives 0.30000000000000004, which matters when this is combined with Decimal columns such
        ''' as ExFaceValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor with the same floating-point behaviour as fPriceMultiple; a DBNull read
        ''' throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short accessor, limited to -32768 through 32767; a DBNull read throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor with no null handling; a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor read and written like KeyInDate's neighbour columns, with no null
        ''' handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String column can also hold DBNull, and in Visual Basic CType(DBNull.Value, String)
        ''' throws InvalidCastException, which is rethrown here as StrongTypingException. A missing
        ''' benchmark must therefore be detected with IsqIndexBenchmarkNull rather than by comparing
        ''' the result with Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIndexBenchmark() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIndexBenchmark' in table 'pLorvoVexPositionMstHstSelectPerfAttr"& _ 
                            "Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Short: a DBNull read becomes StrongTypingException, so check IsqKLSESectorNull
        ''' first. Any stored value lies within -32768 to 32767.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pLorvoVexPositionMstHstSelectPerfAttrDat"& _ 
                            "a' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Short replaces a DBNull set by SetqKLSESectorNull; for example,
                ' assigning 0 stores a real zero and IsqKLSESectorNull then returns False.
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable String handled like qIndexBenchmark: a DBNull read becomes
        ''' StrongTypingException, and IsqAssetClassNull is the way to test for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pLorvoVexPositionMstHstSelectPerfAttrData"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last nullable column of this row, following the same pattern: check IsqCompanyIDNull
        ''' before reading, or catch StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCompanyID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCompanyID' in table 'pLorvoVexPositionMstHstSelectPerfAttrData'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True when the cell holds DBNull, so callers can branch before the
        ''' getter would throw. For example, after SetAccruedInterestNull this returns True, and
        ''' after AccruedInterest = 12.5D it returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull is the same singleton as DBNull.Value. Writing it goes through the
        ''' indexer like any other assignment, so change events fire and the row state is updated
        ''' the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when AmortAccreation holds DBNull; checking this avoids the StrongTypingException
        ''' raised by the AmortAccreation getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in AmortAccreation, after which IsAmortAccreationNull returns True until a
        ''' Decimal is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.AmortAccreationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when qIndexBenchmark holds DBNull. This is the only check here that tells a missing
        ''' benchmark apart from a stored string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIndexBenchmarkNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qIndexBenchmark, which is different from writing any string value;
        ''' afterwards the qIndexBenchmark getter throws until a value is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIndexBenchmarkNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qIndexBenchmarkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when qKLSESector holds DBNull; no Short value, including 0, makes this return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqKLSESectorNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn)
        End Function
        
        ''' <summary>
        ''' Marks qKLSESector as DBNull, so reading qKLSESector throws StrongTypingException until a
        ''' Short is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqKLSESectorNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qKLSESectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when qAssetClass holds DBNull; checking this first lets callers avoid a
        ''' StrongTypingException from the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qAssetClass through the indexer, raising the same column events as a
        ''' normal write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when qCompanyID holds DBNull; checking this first avoids the StrongTypingException
        ''' from the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCompanyIDNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qCompanyID, after which IsqCompanyIDNull returns True and the getter
        ''' throws until a value is written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCompanyIDNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectPerfAttrData.qCompanyIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend, so rows can only be built inside this assembly, from the DataRowBuilder that the
        ''' owning table passes in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Must run first: Me.Table is only set once the base DataRow has been built from the
            ' builder.
            MyBase.New(rb)
            ' Caches the owning table as its typed class, so every property below reaches its
            ' column objects without casting again. A builder belonging to a table of another type
            ' makes this CType throw InvalidCastException.
            Me.tablepLorvoVexPositionMstHstSelectBndSPMat = CType(Me.Table,pLorvoVexPositionMstHstSelectBndSPMatDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer accessor indexing through the table cached in the constructor; a DBNull read
        ''' throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor with no null handling; a DBNull cell throws InvalidCastException on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; a DBNull read throws InvalidCastException, and this row exposes no
        ''' IsNull helper for this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor with no null handling, read and written like qMasterID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor; like the other date columns of this row, a DBNull read throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor with the same DBNull behaviour as PurchaseDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor; the value comes back exactly as stored, with no adjustment against the
        ''' row's other dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor; writes raise column change events and move an attached Unchanged row to
        ''' Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every accessor in this class, it depends on the table cached by the constructor and
        ''' throws InvalidCastException if the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectBndSPMat.qStockCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
