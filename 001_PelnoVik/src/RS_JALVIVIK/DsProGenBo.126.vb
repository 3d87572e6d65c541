Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel

Namespace RS_JALVIVIK
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetFWDHoldingForMaturityRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors. GeneratedCode
            ''' marks output of the typed DataSet designer, which rewrites this file when the schema
            ''' is regenerated. Because the class is Partial, added members belong in a separate
            ''' partial file.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceCurr() As Double
                Get
                    ' This getter has no Try. If the cell holds DBNull, CType raises a bare
                    ' InvalidCastException instead of the StrongTypingException that the guarded
                    ' columns below use.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PriceCurrColumn),Double)
                End Get
                Set
                    ' Assigning through the indexer checks the value against the column's DataType
                    ' and raises ColumnChanging and ColumnChanged. It also moves an attached
                    ' Unchanged row to Modified, so every setter in this class changes what a
                    ' later GetChanges or update picks up.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PriceCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PurchaseYTM, ValueYTM and the other Double properties hold binary floating point, so
            ''' decimal fractions come back approximate: a value of 0.1 added to a value of 0.2,
            ''' both read through these getters, gives 0.30000000000000004 rather than 0.3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    ' The same rule as PriceCurr applies here. Where a row may leave this column
                    ' empty, callers need their own IsNull(column) check before reading.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseYTMColumn),Double)
                End Get
                Set
                    ' Inside a BeginEdit block this assignment goes to the row's proposed version.
                    ' EndEdit commits it and CancelEdit discards it, and until then the getter
                    ' above returns the proposed value instead of the committed one.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValueYTM accepts Double.NaN and the infinities as ordinary values. Such a cell is
            ''' not DBNull, so IsNull on the column returns False and the getter returns NaN without
            ''' raising any error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueYTM() As Double
                Get
                    ' The lookup indexes by the DataColumn object taken from this row's own table
                    ' field, which skips a lookup by name. Passing a column that belongs to a
                    ' different table would make the indexer throw ArgumentException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValueYTMColumn),Double)
                End Get
                Set
                    ' A row made by the table's NewRow can be set here before it is added. The
                    ' value is kept, but RowState stays Detached until the row joins the table, so
                    ' the Modified transition only applies to attached rows.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValueYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Under Option Strict Off a Double passed to this Decimal property is narrowed
            ''' implicitly. That conversion throws OverflowException for NaN or for magnitudes above
            ''' about 7.9E28, so AccruedInterest = 1E30 fails before the row changes.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccruedInterest() As Decimal
                Get
                    ' The Try exists because this column may hold DBNull. CType cannot turn DBNull
                    ' into a Decimal, and the catch converts that failure into an error that names
                    ' the column and table.
                    Try 
                        ' The indexer call sits inside the Try, but only InvalidCastException is
                        ' caught. A read on a deleted row therefore raises
                        ' DeletedRowInaccessibleException, which passes through unwrapped and is
                        ' not turned into a StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' Every InvalidCastException is reported as DBNull, and the original is
                        ' kept as InnerException. Test IsAccruedInterestNull before reading, and
                        ' the exception never arises.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AccruedInterest' in table 'pvLorvoVexPositionMstHstGetFWDHoldingFo"& _ 
                                "rMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This setter only accepts a Decimal, so DBNull cannot pass through it.
                    ' SetAccruedInterestNull is the way to empty the column.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DRAccruedInt and CRAccruedInt, like the DR and CR columns for AmortAccreation and
            ''' Diminution, are separate plain strings. No code here links the two members of a pair
            ''' or checks that both are filled in.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAccruedInt() As String
                Get
                    ' String columns get no special treatment. CType of DBNull to String throws
                    ' InvalidCastException. It does not return Nothing or an empty string, so an
                    ' empty DRAccruedInt cell fails on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAccruedIntColumn),String)
                End Get
                Set
                    ' When the column has a MaxLength, a longer string makes this assignment throw
                    ' ArgumentException, and the cell keeps its earlier value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAccruedIntColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAccruedInt() As String
                Get
                    ' With Option Strict Off, CType on an Object converts the value instead of
                    ' only unboxing it. If the cell held a boxed number, this getter would return
                    ' its text form, and only DBNull makes it fail.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAccruedIntColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAccruedIntColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-ten digits exactly, so the amounts read here add up without the
            ''' drift the Double properties show. For example, 0.1D + 0.2D is exactly 0.3D.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AmortAccreation() As Decimal
                Get
                    ' This uses the same guard as AccruedInterest. IsAmortAccreationNull is the
                    ' check to call before reading.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        ' The message is built from two string constants joined with &, so it is
                        ' folded at compile time. The caught InvalidCastException is passed as the
                        ' inner exception, and its own message names the DBNull to Decimal
                        ' conversion.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'AmortAccreation' in table 'pvLorvoVexPositionMstHstGetFWDHolding"& _ 
                                "ForMaturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column's DataType differs from Decimal, DataColumn converts the value
                    ' on storage. When it cannot convert it, the assignment raises
                    ' ArgumentException and the row keeps its previous value.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAmortAccreColumn),String)
                End Get
                Set
                    ' A read-only column rejects this assignment with ReadOnlyException. The typed
                    ' setter adds no check of its own, so the DataColumn settings are the only
                    ' guard.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRAmortAccre() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAmortAccreColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRAmortAccreColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Diminution() As Decimal
                Get
                    ' Diminution is a Decimal with no Try, unlike AccruedInterest and
                    ' AmortAccreation. A DBNull cell here fails with a bare InvalidCastException,
                    ' not StrongTypingException, so handlers written for the typed exception will
                    ' not catch it.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DiminutionColumn),Decimal)
                End Get
                Set
                    ' The value parameter is Decimal, so a Nothing argument arrives as 0D and
                    ' stores zero, not DBNull. A cell set this way is not empty afterwards.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    ' Strings are not trimmed on read. A fixed-width database column can return
                    ' trailing padding, and this getter passes it along unchanged.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DRDiminutionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo is held as a String, so leading zeros and separators survive exactly as
            ''' stored. No trimming or format check is applied on either read or write.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qBankAccNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    ' The setter takes Short. A caller holding a wider value must narrow it first,
                    ' and CShort throws OverflowException for anything outside -32768 to 32767.
                    ' For example, CShort(40000) fails before the row is touched.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qIntSectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qRankColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Under Option Strict Off a Double passed to this Integer setter is rounded to even
            ''' before it is stored. CloseCycle = 2.5 stores 2 and CloseCycle = 3.5 stores 4, and
            ''' values beyond the Integer range throw OverflowException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.CloseCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    ' The Date comes back exactly as stored. This getter makes no time zone
                    ' conversion and no truncation of the time of day.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn),Date)
                End Get
                Set
                    ' In VB, passing Nothing to a Date parameter gives Date.MinValue, not DBNull.
                    ' This setter therefore stores 1 January of year 1 instead of clearing the
                    ' column.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are independent columns. Nothing here checks that one date falls before
            ''' the other, so a swapped pair is stored exactly as given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    ' The returned Date keeps the Kind of the stored value. Comparison between
                    ' DateTime values ignores Kind, so comparing this with DateTime.Now mixes
                    ' local and UTC values without any conversion.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.NCDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.BndCalc_cColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    ' ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue and MaturityProfit
                    ' are unguarded Decimals. Reading any of them on a DBNull cell throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn),Decimal)
                End Get
                Set
                    ' A ColumnChanging handler on the table sees this value as ProposedValue. It
                    ' can replace the value or throw to block the change before ColumnChanged
                    ' fires.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExFaceValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn),Decimal)
                End Get
                Set
                    ' A Decimal keeps its scale as passed in. 12.50D and 12.5D compare equal once
                    ' stored, but they print differently, as "12.50" and "12.5".
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.PreAcqSCColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.TestValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Any value in the Integer range is accepted. Nothing in this setter limits
            ''' iMultiEvtFlag to 0 and 1 or to any other set of values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple is stored as given, and zero and negative multiples pass through this
            ''' setter unchecked.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fPriceMultipleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.fRefPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' If the stored object is wider than Short, CType narrows it and throws
                    ' OverflowException for out-of-range data. A boxed Integer 70000 is one such
                    ' case.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iDeltaColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.DurationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' None of the setters here recompute one column from another. MaturityProfit changes
            ''' only when it is assigned directly, so it can disagree with the other amounts on the
            ''' row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' From StockCurrency through qVoucherID, each of the nine properties wraps its read in
            ''' the StrongTypingException guard, whatever its type. The properties above mix guarded
            ''' and unguarded getters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        ' This is a guarded String. An empty cell raises StrongTypingException
                        ' instead of returning Nothing. Call IsStockCurrencyNull first, and use
                        ' SetStockCurrencyNull to empty the column.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' This catch converts any InvalidCastException into StrongTypingException,
                        ' which derives from DataException. Code that catches InvalidCastException
                        ' around StockCurrency will not see it, so catch StrongTypingException or
                        ' DataException instead.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetFWDHoldingFor"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning an empty string stores an empty string, not DBNull.
                    ' IsStockCurrencyNull then returns False, and only SetStockCurrencyNull makes
                    ' it return True.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    ' This is guarded like StockCurrency. IsqCPCodeNull is its matching check.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatur"& _ 
                                "ity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyPair() As String
                Get
                    Try 
                        ' The value is returned as stored. The pair is not trimmed, split or
                        ' validated here.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCurrencyPair' in table 'pvLorvoVexPositionMstHstGetFWDHoldingFor"& _ 
                                "Maturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter stores the pair without normalizing it. Two rows that hold the
                    ' same currencies with different separators are different values to any filter
                    ' or sort on this column.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCurrencyPairColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerType() As String
                Get
                    Try 
                        ' A string that only looks empty, such as one made of spaces, is returned
                        ' as stored. The guard fires for DBNull alone.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerType' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatu"& _ 
                                "rity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qDerTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FixingPrice() As Double
                Get
                    Try 
                        ' FixingPrice is the only Double here with a Try. A DBNull fixing price
                        ' raises StrongTypingException, while an empty PriceCurr, fRefPrice,
                        ' Duration or any other Double raises plain InvalidCastException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The inner exception here reports the failed DBNull to Double conversion.
                        ' The outer message adds the column and table names, which the inner one
                        ' lacks.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FixingPrice' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.FixingPriceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iCalcMethod() As Short
                Get
                    Try 
                        ' This is a guarded Short. Unlike qIntSector and iDelta, a DBNull here is
                        ' reported as StrongTypingException.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'iCalcMethod' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Under Option Strict Off a Double passed here is rounded to even and narrowed
                    ' to Short. iCalcMethod = 1.5 stores 2, and iCalcMethod = 40000.0 throws
                    ' OverflowException before the row changes.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.iCalcMethodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMatur"& _ 
                                "ity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ValCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ReferenceNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceNo' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForMa"& _ 
                                "turity' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' This setter makes no uniqueness check of its own. If the table has a
                    ' UniqueConstraint on ReferenceNo, a duplicate raises ConstraintException
                    ' here, or at EndEdit when the assignment is made inside BeginEdit.
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.ReferenceNoColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Try 
                        ' ValCode, ReferenceNo and qVoucherID share this guard. Their getters
                        ' never yield an empty string for an empty cell; they throw instead.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qVoucherID' in table 'pvLorvoVexPositionMstHstGetFWDHoldingForM"& _ 
                                "aturity' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsNull treats only DBNull as empty. A stored 0D returns False, so a zero amount and
            ''' an absent amount stay distinguishable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccruedInterestNull() As Boolean
                ' IsNull reads the current version of the row. On a row that is already deleted it
                ' throws DeletedRowInaccessibleException instead of answering, so check RowState
                ' first when deleted rows can be present.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn)
            End Function
            
            ''' <summary>
            ''' After this call the AccruedInterest getter throws StrongTypingException until a
            ''' Decimal is assigned again. In between, IsAccruedInterestNull returns True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccruedInterestNull()
                ' Convert.DBNull is the same object as DBNull.Value. The assignment goes through
                ' the row indexer, so ColumnChanging and ColumnChanged still fire and an attached
                ' Unchanged row becomes Modified. If the column disallows DBNull, this throws
                ' NoNullAllowedException.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AccruedInterestColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAmortAccreationNull() As Boolean
                ' Inside BeginEdit this test reads the proposed version. A SetAmortAccreationNull
                ' made earlier in the same edit is therefore visible here before EndEdit commits
                ' it.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAmortAccreationNull()
                ' Clearing a cell that already holds DBNull still goes through the indexer.
                ' ColumnChanging and ColumnChanged fire even though the value does not change.
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.AmortAccreationColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                ' Because the StockCurrency getter throws on DBNull, comparing the property to
                ' Nothing or String.Empty can never detect an empty cell. This function is the
                ' test to use.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqCPCodeNull() As Boolean
                ' True means the qCPCode getter would throw StrongTypingException. False means the
                ' getter returns the stored string, which may still be empty.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetFWDHoldingForMaturity.qCPCodeColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
