' Typed row classes nested in the DsProGenBo data set, giving each column of three result tables a
' typed property instead of an untyped lookup by name. Each accessor uses the row's cached table
' reference to reach the right DataColumn object, then reads or writes through the DataRow
' indexer, converting the stored Object to the property's type. Most getters let a DBNull value
' fail with the raw InvalidCastException. StockName and StockCurrency instead wrap that failure in
' a StrongTypingException and come with IsXNull/SetXNull helpers, so callers are expected to test
' for null before reading those two. Rows are built only through a DataRowBuilder, so each row is
' bound to its owning table from creation.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace RS_SysaVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetEqtImpairmentHoldingRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors. A break on a bad
            ''' cast therefore surfaces at the caller that read the property, not inside this
            ''' getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' Under Option Strict Off, CType from Object goes through the Visual Basic
                    ' runtime conversions. A boxed Decimal simply unboxes, and other numeric types
                    ' are converted. DBNull has no conversion and throws InvalidCastException,
                    ' which this getter does not catch.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.AccruedInterestColumn),Decimal)
                End Get
                Set
                    ' The DataRow indexer stores the boxed value in the column. It raises the
                    ' table's ColumnChanging and ColumnChanged events. A value the column's type
                    ' cannot hold is rejected by the DataRow rather than by this property.
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAccruedInt, and its CR partner below, share the single access pattern used
            ''' throughout this class. They read through the cached table's column and unbox with
            ''' CType, so a DBNull in either column throws InvalidCastException on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    ' For a String property, CType returns the stored text unchanged when the
                    ' column already holds a String. A DBNull cell cannot become a String and
                    ' raises InvalidCastException here, not Nothing.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRAccruedIntColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AmortAccreation is a Decimal, like AccruedInterest, so amounts keep exact base-10
            ''' digits. For example, 0.1 plus 0.2 stored here stays exactly 0.3, unlike the
            ''' Double-typed properties further down.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    ' CType on the boxed cell converts a stored Integer or Double to Decimal as
                    ' well. The result therefore does not depend on the column's exact numeric
                    ' type, only on the value not being DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.AmortAccreationColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.AmortAccreationColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRAmortAccreColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Diminution follows the same Decimal read/write pair. DRDiminution and CRDiminution
            ''' after it hold String values kept in separate columns of the same row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DiminutionColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DiminutionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DRDiminutionColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo is exposed as a String. Any leading zeros or separators stored in the
            ''' column come back exactly as stored, with no numeric conversion in between.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qIntSector is typed Short, so the getter produces a value only in the range -32768
            ''' to 32767.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' CType to Short narrows whatever numeric value the cell holds. If the cell
                    ' held a wider number such as 40000, the conversion would throw
                    ' OverflowException instead of wrapping around.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qIntSectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qRank is a Double, so fractional values are binary approximations. For instance, 0.1
            ''' reads back as the nearest Double, and equality tests against computed ranks may need
            ''' a tolerance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    ' Reading converts the stored value to Double through the runtime conversion.
                    ' A stored Decimal such as 2.5 arrives as 2.5, but a DBNull still throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.qRankColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseCycle, and the Integer-typed iMultiEvtFlag and ValFlag below, are read with
            ''' CType to Integer. A stored Short or Byte widens without loss, while a DBNull throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are Date properties. Each get unboxes a DateTime from the cell, and each
            ''' set stores the given Date unchanged, including any time-of-day part.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' The cast to Date fails with InvalidCastException for DBNull. There is no
                    ' IsLCDNull helper in this class, so callers have no typed way to probe for a
                    ' missing date before reading.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.LCDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BndCalc_c is stored as Double even though several neighbouring amounts are Decimal.
            ''' Mixing the two in arithmetic requires an explicit conversion when Option Strict is
            ''' on in the calling file.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC and TestValue below are all Decimal
            ''' accessors. They follow the same read and write path as AccruedInterest and differ
            ''' only in the column they address.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExPreAcqColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TestValue is an ordinary Decimal column accessor. Nothing in this class computes or
            ''' validates its value, so whatever was loaded or last assigned is returned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' vaHedgeTagKey is held as a String. Comparisons on it by callers are text
            ''' comparisons, so keys differing only in case or padding are distinct values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlag is typed Integer rather than Boolean. Any integer the column holds is
            ''' passed through, and the property does not restrict it to 0 or 1.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple and fRefPrice are Double properties read with the same CType
            ''' conversion. A caller multiplying them works in floating point, not Decimal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iDelta is a Short like qIntSector. Assigning an Integer value to it in calling code
            ''' must already fit in -32768 to 32767, because the property's parameter is Short.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' The getter narrows the cell to Short through the runtime conversion. A
                    ' stored Short is unboxed directly, and a DBNull raises InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.iDeltaColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.ValFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Duration is a Double read and written directly. There is no range check, so negative
            ''' or zero values pass through as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.DurationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityProfit uses the Decimal pattern. A negative amount is stored and returned as
            ''' is, because the setter imposes no sign rule.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate and KeyInBy form a pair of Date and String accessors. Like the other
            ''' non-null-guarded properties, reading either on a DBNull cell throws
            ''' InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName is one of only two properties in this class with null handling. Callers
            ''' should test IsStockNameNull before reading, because the getter does not return
            ''' Nothing for a missing value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    ' The Try turns the runtime's InvalidCastException on a DBNull cell into a
                    ' typed-data-set error that names the column and table. The original exception
                    ' is kept as the inner exception.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn),String)
                    Catch e As InvalidCastException
                        ' StrongTypingException is the System.Data exception for reading a null
                        ' column through a typed property. Catching it specifically distinguishes
                        ' this case from other cast failures elsewhere.
                        Throw New StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetEqtImpairmen"& _ 
                                "tHolding' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCurrency mirrors StockName. Its getter wraps the DBNull cast failure, and
            ''' IsStockCurrencyNull and SetStockCurrencyNull let callers probe and clear it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn),String)
                    Catch e As InvalidCastException
                        ' The message text is split across two literals joined by the line
                        ' continuation. The table name reads as one word in the final message.
                        Throw New StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetEqtImpair"& _ 
                                "mentHolding' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsStockNameNull is the guard to call before the StockName getter. It returns True
            ''' exactly when reading StockName would raise StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                ' DataRow.IsNull checks the current value of the given column for DBNull, without
                ' any cast, so it never throws for a null cell.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn)
            End Function
            
            ''' <summary>
            ''' SetStockNameNull stores DBNull rather than an empty string. Afterwards
            ''' IsStockNameNull returns True and the StockName getter throws until a new value is
            ''' assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                ' System.Convert.DBNull is the DBNull.Value singleton. Assigning it goes through
                ' the same indexer as the property setter, so the usual column-change events fire.
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsStockCurrencyNull works like IsStockNameNull but on the StockCurrency column, and
            ''' gives the matching guard for that getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn)
            End Function
            
            ''' <summary>
            ''' SetStockCurrencyNull clears StockCurrency to DBNull, so a later read of
            ''' StockCurrency raises StrongTypingException until it is set again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetEqtImpairmentHolding.StockCurrencyColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class pLorvoVexPositionTranSettMasterDetailSelectRow
            Inherits DataRow
            
            ''' <summary>
            ''' Holds the owning table cast to its typed class once, at construction. Every property
            ''' uses it to reach a DataColumn object directly instead of looking columns up by name
            ''' on each access.
            ''' </summary>
            Private tablepLorvoVexPositionTranSettMasterDetailSelect As pLorvoVexPositionTranSettMasterDetailSelectDataTable
            
            ''' <summary>
            ''' Friend restricts construction to this assembly. Rows come from the typed table's
            ''' row-building path via a DataRowBuilder, not from callers using New.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first. It attaches the row to its DataTable, and
                ' Me.Table is what the next line reads.
                MyBase.New(rb)
                ' The cast assumes the builder belongs to a
                ' pLorvoVexPositionTranSettMasterDetailSelectDataTable. A builder from any other
                ' table type would make this CType throw InvalidCastException and the row would
                ' not be created.
                Me.tablepLorvoVexPositionTranSettMasterDetailSelect = CType(Me.Table,pLorvoVexPositionTranSettMasterDetailSelectDataTable)
            End Sub
            
            ''' <summary>
            ''' qEventTrxID also appears on pLorvoVexPositionSettMasterDetailSelectRow. Each class
            ''' reads its own table's column, so the two properties are not linked by anything in
            ''' this file.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qTrnCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeDate and AccDate are separate Date columns. Each is read and written
            ''' independently, and no ordering between them is enforced here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.TradeDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SCNetProceed is Decimal, while SettCurrency beside it is a String. The amount is
            ''' stored without any currency conversion, so it is only meaningful together with that
            ''' currency value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SCNetProceed() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SCNetProceedColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SCNetProceedColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' UnitFaceValue is a Decimal accessor with no null guard. A DBNull cell makes the
            ''' getter throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property UnitFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.UnitFaceValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.UnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionTranSettMasterDetailSelect.AccDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pLorvoVexPositionSettMasterDetailSelectRow
            Inherits DataRow
            
            ''' <summary>
            ''' Same construction rule as the other row class: the base constructor binds the row to
            ''' its table, and the typed table reference is cached before any property can be used.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Caching the cast table here means a row built for a different table type fails
                ' immediately at creation rather than on the first property access.
                Me.tablepLorvoVexPositionSettMasterDetailSelect = CType(Me.Table,pLorvoVexPositionSettMasterDetailSelectDataTable)
            End Sub
            
            ''' <summary>
            ''' qSettleID and SettleDate belong to this row's table. The row keeps its own
            ''' qEventTrxID and qFundCode columns, separate from those of the same names in the
            ''' class above.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qSettleID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qSettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qSettleIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleAmt is a Decimal read and written through the cached table's column. Negative
            ''' or zero amounts are stored without any check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleAmt() As Decimal
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.SettleAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode is a String accessor. Reading it on a DBNull cell throws
            ''' InvalidCastException, because this class provides no null helpers for any of its
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionSettMasterDetailSelect.qFundCodeColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
