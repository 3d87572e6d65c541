' Strongly typed access to rows of three result tables nested in the DsProGenBo DataSet: each
' property reads or writes one column through the row's typed table reference, converting the
' stored Object to the property's .NET type with CType. Columns that may hold DBNull have a getter
' wrapped in Try/Catch that turns the failed conversion into StrongTypingException, plus an
' IsXNull/SetXNull pair, so callers test IsXNull before reading such a property. Every accessor
' depends on the typed table field, which each row constructor fills by casting Me.Table right
' after the base DataRow is built. Option Strict Off lets the getters convert from Object and lets
' the setters hand values to the untyped DataRow indexer without explicit casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetailRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Nullable Decimal column: the getter converts the cell with CType, and when the cell
        ''' holds DBNull that conversion throws InvalidCastException, which the Catch rethrows as
        ''' StrongTypingException naming the column and table, with the original kept as the inner
        ''' exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccruedInterest() As Decimal
            Get
                Try 
                    ' The DataRow indexer returns Object, and CType unboxes and converts it: a
                    ' stored 12.5D comes back as 12.5, while DBNull fails at this point and lands
                    ' in the Catch below.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split over two literals joined with & only to keep the line
                    ' short, so the table name reads as one word in the final text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetCl"& _ 
                            "assMCDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, which converts the value to the
                ' column's DataType, raises the table's column-change events and, outside
                ' BeginEdit, marks an Unchanged row as Modified; to store DBNull, call
                ' SetAccruedInterestNull, because a Decimal value cannot carry it.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read with no Try/Catch and with no IsDRAccruedIntNull pair in this class,
        ''' so if the cell holds DBNull the caller receives the InvalidCastException from CType
        ''' directly rather than a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded read/write pattern as DRAccruedInt, on the CRAccruedInt column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAccruedInt() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRAccruedIntColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRAccruedIntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable like AccruedInterest: a guarded getter here, with IsAmortAccreationNull and
        ''' SetAmortAccreationNull further down for testing and clearing the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AmortAccreation() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names in this text are the ones a caller sees in the
                    ' exception, so it is the quickest way to tell which of several guarded reads
                    ' failed.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetC"& _ 
                            "lassMCDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any value the column's DataType accepts is stored as is; for example, assigning
                ' 0D stores a real zero, which IsAmortAccreationNull reports as not null.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRAmortAccreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRAmortAccre() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRAmortAccreColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRAmortAccreColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike AccruedInterest and AmortAccreation, this Decimal getter has no Catch, so a
        ''' DBNull cell surfaces as a plain InvalidCastException, and this row offers no null test
        ''' for the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Diminution() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DiminutionColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String read with no guard, like DRAccruedInt; the value comes back exactly as stored,
        ''' with no trimming or defaulting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.DRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded pattern as DRDiminution, on the CRDiminution column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRDiminution() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRDiminutionColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CRDiminutionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Short is a checked conversion under Visual Basic rules: a stored 40000 would
        ''' raise OverflowException rather than wrap to a negative number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector() As Short
            Get
                ' A DBNull cell throws InvalidCastException here, since no Catch wraps this read.
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qIntSectorColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qIntSectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double read with no null guard; NaN or infinity stored in the cell passes through
        ''' unchanged, because CType performs no range check between Double values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRank() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qRankColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qRankColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String column; DBNull here surfaces as InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Board() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BoardColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BoardColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer read with no null guard; a stored value outside the Integer range would raise
        ''' OverflowException during the checked conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CloseCycle() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CloseCycleColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.CloseCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Date unboxes the stored DateTime; a DBNull cell raises InvalidCastException
        ''' directly, as no Catch wraps this getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.LCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.LCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded Date pattern as LCD, on the NCD column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NCD() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.NCDColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.NCDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column read and written through the same typed table reference as the other
        ''' properties, with no null handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BndCalc_c() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BndCalc_cColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.BndCalc_cColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded Decimal read; Decimal keeps exact base-ten values, so no rounding comes from
        ''' the conversion itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExFaceValue() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded Decimal pattern as ExFaceValue, on the ExPreAcq column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcq() As Decimal
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExPreAcqColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExPreAcqColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column with no null guard; the setter stores the full DateTime, including any time
        ''' of day, since nothing here truncates it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.KeyInDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.KeyInDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String column, read and written as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unguarded String column; the value is returned exactly as stored, so any comparison
        ''' against it is case- and whitespace-sensitive unless the caller normalises it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column with no null guard; reading DBNull raises InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double column with no null guard, read and written as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.fPriceMultipleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same unguarded Double pattern as fPriceMultiple, on the fRefPrice column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column with no null guard; as with qIntSector, the conversion is checked, so an
        ''' out-of-range stored value raises OverflowException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.iDeltaColumn),Short)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.iDeltaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter: because CType also fails on DBNull for strings, IsqAssetClassNull
        ''' is the only way to tell a missing value from a stored empty string before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClass"& _ 
                            "MCDetail' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing is not the documented way to clear this column;
                ' SetqAssetClassNull stores DBNull explicitly so that IsqAssetClassNull reports
                ' it.
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter with its own IsStockNameNull/SetStockNameNull pair below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClassMCD"& _ 
                            "etail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter, paired with IsStockCurrencyNull and SetStockCurrencyNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetCla"& _ 
                            "ssMCDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Double getter: a DBNull cell yields StrongTypingException rather than a default
        ''' such as 0, so callers that need a fallback check IsExRateClassNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExRateClass() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExRateClass' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetClass"& _ 
                            "MCDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded Double pattern as ExRateClass, on the PExRateClass column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PExRateClass() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PExRateClass' in table 'pLorvoVexPositionMstHstSelectMVFCByAssetCla"& _ 
                            "ssMCDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses DataRow.IsNull with the column object and reads the stored value without converting
        ''' it, so it never throws for DBNull; it returns True exactly when the AccruedInterest
        ''' getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccruedInterestNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull, the DBNull.Value singleton, through the same indexer as the
        ''' setter, so row state and change events behave as for any other write; afterwards
        ''' IsAccruedInterestNull returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccruedInterestNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AccruedInterestColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the AmortAccreation column; check it before reading AmortAccreation to
        ''' avoid the StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAmortAccreationNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn)
        End Function
        
        ''' <summary>
        ''' Clears AmortAccreation to DBNull; a later read of AmortAccreation then throws until a
        ''' Decimal is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAmortAccreationNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.AmortAccreationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when qAssetClass holds DBNull; a stored empty string returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in qAssetClass, which is distinct from assigning an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockName, so the guarded getter can be skipped when the value is missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockName to DBNull through the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for StockCurrency, read without converting the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears StockCurrency to DBNull; IsStockCurrencyNull returns True afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for ExRateClass; a stored 0.0 is a value, not null, and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExRateClassNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn)
        End Function
        
        ''' <summary>
        ''' Clears ExRateClass to DBNull, after which the ExRateClass getter throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExRateClassNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.ExRateClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for PExRateClass, mirroring IsExRateClassNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPExRateClassNull() As Boolean
            Return Me.IsNull(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn)
        End Function
        
        ''' <summary>
        ''' Clears PExRateClass to DBNull through the same indexer path as the setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPExRateClassNull()
            Me(Me.tablepLorvoVexPositionMstHstSelectMVFCByAssetClassMCDetail.PExRateClassColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned once in the constructor; this class
        ''' declares no other members besides the constructor.
        ''' </summary>
        Private tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC As pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can call it; the DataTable supplies the
        ''' DataRowBuilder when it creates a row of this type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New binds the row to its table, and Me.Table is available only after this
            ' call, so it has to come before the cast that follows.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the builder's table is not a
            ' pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable, so the row cannot be built
            ' for a table of another type.
            Me.tablepLorvoVexDailyTrialBalanceMstSelectByCashFlagMC = CType(Me.Table,pLorvoVexDailyTrialBalanceMstSelectByCashFlagMCDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_EodCurveCheckDCFRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds a row for the sp_EodCurveCheckDCF table; the base constructor runs first so that
        ''' Me.Table is set before it is cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table so every property reaches column objects such as
            ' qStockCodeColumn without recasting Me.Table; an InvalidCastException here means the
            ' builder belonged to a table of another type.
            Me.tablesp_EodCurveCheckDCF = CType(Me.Table,sp_EodCurveCheckDCFDataTable)
        End Sub
        
        ''' <summary>
        ''' Guarded String getter: DBNull becomes StrongTypingException, and IsqStockCodeNull below
        ''' tests for it without throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Here the message fits in one literal because the table name is short.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Short column with no guard; DBNull raises InvalidCastException directly, and a stored
        ''' value outside -32768..32767 raises OverflowException from the checked conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EQTSource() As Short
            Get
                Return CType(Me(Me.tablesp_EodCurveCheckDCF.EQTSourceColumn),Short)
            End Get
            Set
                Me(Me.tablesp_EodCurveCheckDCF.EQTSourceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Integer getter: a DBNull cell is reported as StrongTypingException rather than
        ''' read as 0, so callers cannot mistake a missing value for a stored zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PassFlag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodCurveCheckDCF.PassFlagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodCurveCheckDCF.PassFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter for the Message column; DBNull is reported as
        ''' StrongTypingException, not returned as Nothing or as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Message() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_EodCurveCheckDCF.MessageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodCurveCheckDCF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_EodCurveCheckDCF.MessageColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null test for qStockCode, read without conversion; it returns True exactly when the
        ''' qStockCode getter would throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            Return Me.IsNull(Me.tablesp_EodCurveCheckDCF.qStockCodeColumn)
        End Function
        
    End Class
    
End Class
End Namespace
