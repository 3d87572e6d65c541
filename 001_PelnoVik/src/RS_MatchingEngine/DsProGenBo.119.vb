' Gives typed, column-by-column access to rows of two result tables in the DsProGenBo data set.
' Each property getter reads the underlying DataRow cell through the indexer, using a DataColumn
' taken from the row's typed table, and converts the boxed value to a fixed .NET type with CType.
' Each setter writes the value straight back through the same indexer. Five columns of the first
' row class (AccruedInterest, AmortAccreation, qAssetClass, StockName, StockCurrency) have an
' Is...Null / Set...Null pair, and their getters rethrow a failed DBNull read as
' StrongTypingException. For those columns, a caller that may meet DBNull should test Is...Null
' before reading, because every other getter lets the cast fail with a plain InvalidCastException.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_MatchingEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the CheckValReturn cell as a Double. The getter has no DBNull guard, so
        ''' a null cell makes CType fail with an InvalidCastException that reaches the caller
        ''' unwrapped, rather than the StrongTypingException used for the guarded columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckValReturn() As Double
            Get
                ' Me(column) goes through DataRow's indexer with the DataColumn object held by the
                ' typed table, so no lookup by name happens on each call. CType then converts the
                ' boxed Object through the Visual Basic runtime, because Option Strict is Off.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CheckValReturnColumn),Double)
            End Get
            Set
                ' Writing through the indexer makes DataRow convert the value to the column's
                ' DataType and raise the table's ColumnChanging and ColumnChanged events. An
                ' attached, unchanged row becomes Modified. The column's own rules, such as
                ' read-only or unique constraints, can still reject the write.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CheckValReturnColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ratio follows the same unguarded Double pattern. A stored Double comes back unchanged,
        ''' including NaN or Infinity, but a DBNull cell throws instead of yielding 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ratio() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.RatioColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.RatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PriceCurr is an unguarded Double accessor. Reading a DBNull cell raises
        ''' InvalidCastException from the cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriceCurr() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PriceCurrColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PriceCurrColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseYTM is returned exactly as stored. There is no rounding or scaling between the
        ''' cell and the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ValueYTM is an unguarded Double. Its getter and setter touch only this one cell, and
        ''' nothing ties it to PurchaseYTM.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValueYTM() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ValueYTMColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ValueYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AccruedInterest is one of the five guarded columns. The getter catches the
        ''' InvalidCastException that CType raises on DBNull and rethrows it as
        ''' StrongTypingException, keeping the original as InnerException. Calling
        ''' IsAccruedInterestNull first avoids the exception altogether.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                ' The Try wraps only the cast, so any InvalidCastException from this conversion is
                ' reported with the same DBNull message.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The two literals joined by & form one string at run time. The table name is
                    ' split across source lines but appears whole in the message.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetCl"& _ 
                            "assDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Decimal, so this property cannot store DBNull.
                ' SetAccruedInterestNull is the way to clear the cell.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAccruedInt is a String cell read without a guard. A DBNull value is not turned into
        ''' Nothing or an empty string, because CType to String on DBNull throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRAccruedInt is a separate cell from DRAccruedInt. Nothing in these accessors keeps the
        ''' pair consistent, so a caller that changes one must set the other itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AmortAccreation uses the guarded pattern. A DBNull read becomes StrongTypingException,
        ''' and IsAmortAccreationNull and SetAmortAccreationNull let callers test and clear the
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                ' Only this cast sits inside the Try. The DataColumn is fetched from the typed
                ' table before any conversion can fail.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, which identifies the cell
                    ' when the exception is logged far from this row.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pLorvoVexPositionMstHstSelectMVFCByAsset"& _ 
                            "ClassDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal here replaces any DBNull the cell held. After that,
                ' IsAmortAccreationNull returns False.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRAmortAccre is an unguarded String. An empty string is a valid stored value and is
        ''' returned as is, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRAmortAccre is read and written independently of DRAmortAccre, with no shared
        ''' validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Diminution is a Decimal, but unlike AccruedInterest and AmortAccreation it has no Try. A
        ''' DBNull cell raises InvalidCastException, so code that catches StrongTypingException for
        ''' the Decimal columns will not catch this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DRDiminution is an unguarded String, read with the same cast as the other DR columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.DRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CRDiminution is an unguarded String. Writing it raises the same ColumnChanging and
        ''' ColumnChanged events as any other setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qIntSector is returned as a Short, range -32768 to 32767. If the cell ever held a wider
        ''' number, for example an Integer 40000, the runtime conversion would throw
        ''' OverflowException rather than truncate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qRank is a Double despite its name. Fractional values such as 2.5 come back unchanged,
        ''' and no rounding to a whole rank happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Board is an unguarded String. DBNull throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CloseCycle is an Integer cell. A DBNull read throws instead of returning 0, so 0 can
        ''' only come from a stored zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LCD is returned as a Date with whatever time part was stored. No truncation to the day
        ''' happens in the accessor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NCD is an unguarded Date. DBNull cannot be represented by Date, so the cast throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BndCalc_c is an unguarded Double, with a plain cast in both directions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExFaceValue is a Decimal without a DBNull guard. Reading a null cell throws
        ''' InvalidCastException, not StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExPreAcq is an unguarded Decimal. It is read and written independently of ExFaceValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInDate is an unguarded Date. Assigning through the setter stores the full DateTime
        ''' value passed in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KeyInBy is an unguarded String. DBNull throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' vaHedgeTagKey is an unguarded String, stored and returned verbatim with no trimming or
        ''' case change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iMultiEvtFlag is held as an Integer. The accessor applies no range check, so any Int32
        ''' value round-trips.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fPriceMultiple is an unguarded Double. Zero or negative values pass through without
        ''' checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fRefPrice is an unguarded Double, with a plain cast in both directions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iDelta is returned as a Short. As with qIntSector, a stored value outside -32768 to
        ''' 32767 would make the conversion throw OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qAssetClass is a guarded String. A DBNull read becomes StrongTypingException, and
        ''' IsqAssetClassNull and SetqAssetClassNull are its null test and clear.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                ' The Try turns the runtime's InvalidCastException for DBNull into the
                ' typed-data-set exception that callers of guarded columns expect.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetCla"& _ 
                            "ssDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting a String, even an empty one, clears a previous DBNull. IsqAssetClassNull
                ' then returns False.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockName is a guarded String. For example, after SetStockNameNull, IsStockNameNull
        ''' returns True and reading StockName throws StrongTypingException whose InnerException is
        ''' the original InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                ' Only the conversion is inside the Try, so a failure while fetching the column
                ' would not be rewrapped here.
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClass"& _ 
                            "Detail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StockCurrency is a guarded String, with IsStockCurrencyNull and SetStockCurrencyNull as
        ''' companions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message format is the same as in the other guarded getters, differing
                    ' only in the column name.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pLorvoVexPositionMstHstSelectMVFCByAsset"& _ 
                            "ClassDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Calls DataRow.IsNull with the column object. It returns True only when the cell holds
        ''' DBNull, so a stored 0 gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull.Value through the indexer, so the usual change events fire. If the column
        ''' does not allow nulls, DataRow rejects the write with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests AmortAccreation for DBNull, so callers can skip the getter that would otherwise
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn)
        End Function
        
        ''' <summary>
        ''' Clears AmortAccreation to DBNull. A later read of AmortAccreation throws
        ''' StrongTypingException until a Decimal is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.AmortAccreationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when qAssetClass holds DBNull. An empty string counts as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qAssetClassColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qAssetClass, which is different from assigning an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests StockName for DBNull through DataRow.IsNull with the cached column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in StockName. The row state changes exactly as it would for any other
        ''' setter write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when StockCurrency holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in StockCurrency, after which reading StockCurrency throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassDetail.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pvLorvoVexPositionMstHstGetEqtHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Rows are built only from a DataRowBuilder, which the DataTable machinery supplies. Code
        ''' outside the assembly obtains rows through the table rather than constructing them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it binds the row to its table, and
            ' Me.Table is read on the next line.
            MyBase.New(rb)
            ' Caches the owning table as its typed class, and every property below reads its
            ' column objects from this field. The cast throws InvalidCastException if the row
            ' belongs to a table of any other type.
            Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect = CType(Me.Table,pvLorvoVexPositionMstHstGetEqtHoldingSelectDataTable)
        End Sub
        
        ''' <summary>
        ''' qMasterFlag is read as an Integer with no DBNull guard. A null cell throws
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' HistoryDate is an unguarded Date. It is returned with any stored time part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.HistoryDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qMasterID is an unguarded String, returned verbatim.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qProductType is an unguarded String. No null test exists for it in this class, so DBNull
        ''' surfaces as InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductTypeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PurchaseDate is an unguarded Date. Writing it does not check it against MaturityDate or
        ''' MarketValueDate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MarketValueDate is an unguarded Date, read and written as a single cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MaturityDate is an unguarded Date. No ordering against PurchaseDate is enforced by these
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityDateColumn),Date)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qFundCode is an unguarded String. DBNull throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other getters in this class, qStockCode casts without a Try, so a DBNull cell
        ''' raises InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtHoldingSelect.qStockCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
