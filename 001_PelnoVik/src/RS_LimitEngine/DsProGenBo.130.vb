' Typed row classes for three tables of the DsProGenBo dataset turn the untyped DataRow indexer
' into named, typed properties. Each getter reads Me(column), using a DataColumn object held by
' the row's owning typed table, and converts the boxed Object with CType. Each setter writes back
' through the same indexer, so the table's column checks, change events and row-state tracking
' still apply. Columns that may hold DBNull get an IsXNull/SetXNull pair and a getter that rewraps
' the cast failure as StrongTypingException, while unguarded getters let the raw
' InvalidCastException surface. The constructors shown receive a DataRowBuilder from the table and
' cache the typed table, so every accessor can reach its column objects without recasting
' Me.Table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Board has no DBNull guard. If the cell holds DBNull, the CType to String throws a
            ''' plain InvalidCastException straight to the caller, not the StrongTypingException the
            ''' nullable columns raise. There is also no IsBoardNull method to consult first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    ' Indexing by the DataColumn object avoids a name lookup. It returns the row's
                    ' default version, which is the proposed value while BeginEdit is open and the
                    ' current value otherwise.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BoardColumn),String)
                End Get
                Set
                    ' Writing through the indexer runs the table's type and constraint checks and
                    ' raises ColumnChanging and ColumnChanged. Outside an edit, it also moves an
                    ' Unchanged row to Modified, so GetChanges and any later update see the new
                    ' value.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CloseCycle is converted with VB's Object-to-Integer conversion. An Integer cell
            ''' simply unboxes, while a DBNull cell throws InvalidCastException because this getter
            ''' has no Try block.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CloseCycleColumn),Integer)
                End Get
                Set
                    ' The Integer is boxed into the cell. If the column's DataType is not Integer,
                    ' the table converts it on storage or rejects it with an exception from the
                    ' indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LCD and NCD are Date-typed and unguarded. A DBNull in either cell makes CType to
            ''' Date throw InvalidCastException, so these properties cannot represent a missing
            ''' date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.LCDColumn),Date)
                End Get
                Set
                    ' A Date assigned here replaces whatever the cell held. The previous value
                    ' stays reachable as the Original version until AcceptChanges runs.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' NCD behaves exactly like LCD: read-through by column object, with no null check and
            ''' no StrongTypingException wrapping.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.NCDColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BndCalc_c is a binary floating-point Double, so equality tests against it need a
            ''' tolerance. For example, 0.1 + 0.2 stored here reads back as 0.30000000000000004, not
            ''' 0.3.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    ' The boxed value is converted, not reinterpreted. If the cell held a Decimal,
                    ' CType would still produce a Double, with any rounding that implies.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BndCalc_cColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExFaceValue is Decimal, as are ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue and
            ''' MaturityProfit, so amounts keep exact base-10 digits. For example, 0.1D + 0.2D
            ''' stored here compares equal to 0.3D, unlike the Double columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ExFaceValueColumn),Decimal)
                End Get
                Set
                    ' Mixing these Decimal columns with the Double ones in arithmetic needs an
                    ' explicit conversion. Option Strict Off would otherwise allow a silent
                    ' narrowing from Double to Decimal on assignment.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcq has no Try block, so DBNull in this cell surfaces as InvalidCastException
            ''' from the conversion itself.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ExPreAcqColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ExPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC follows the same unguarded Decimal pattern as ExPreAcq.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ExPreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PreAcqSC is read and written exactly like ExPreAcqSC, but through its own column
            ''' object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PreAcqSCColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TestValue is a Decimal column with no null accessor pair. Callers must rely on the
            ''' cell being populated before reading it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TestValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' For this String column, an empty string and DBNull behave differently. An empty
            ''' string reads back as "", while DBNull throws InvalidCastException because there is
            ''' no guard.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.vaHedgeTagKeyColumn),String)
                End Get
                Set
                    ' A String value Nothing passed here is handed to the indexer as is. Whether
                    ' it is stored or rejected depends on the column's own rules, not on this
                    ' setter.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iMultiEvtFlag is read as a plain Integer. No range or allowed-value check happens
            ''' here, so any Integer the table accepts is returned unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.iMultiEvtFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fPriceMultiple and fRefPrice are Double columns. The floating-point caution noted
            ''' for BndCalc_c applies to both when they are compared or multiplied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.fPriceMultipleColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.fPriceMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fRefPrice uses the same unguarded Double conversion as fPriceMultiple.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.fRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' iDelta is Short, with a range of -32768 to 32767. In an Option Strict Off caller,
            ''' assigning an Integer such as 40000 compiles as an implicit narrowing and throws
            ''' OverflowException at run time, before the row is touched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' CType to Short from a boxed Short simply unboxes. A DBNull cell throws
                    ' InvalidCastException, as with the other unguarded columns.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.iDeltaColumn),Short)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValFlag is an unguarded Integer column. The getter returns whatever Integer is
            ''' stored, with no check on its value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValFlag() As Integer
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValFlagColumn),Integer)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Duration is a Double. Values read here carry binary floating-point rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Duration() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DurationColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.DurationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityProfit is the last Decimal in this row. It reads exact decimal amounts and
            ''' throws InvalidCastException on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityProfit() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MaturityProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.MaturityProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate is an unguarded Date. It cannot report a missing timestamp, because DBNull
            ''' makes the conversion throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInBy is a String with no null pair, so an absent value surfaces as
            ''' InvalidCastException rather than Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranPrice begins the nullable columns of this row. Call IsTranPriceNull first,
            ''' because a DBNull cell makes this getter throw StrongTypingException instead of
            ''' returning a number.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    ' The Try intercepts only InvalidCastException, which is what converting
                    ' DBNull to Double produces. Other failures pass through unchanged, such as
                    ' DeletedRowInaccessibleException when reading a deleted row.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TranPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The message is two literals joined with &.
                        ' "pvLorvoVexPositionMstHstSelectCur" followed by "rentFWDHoldingByStock"
                        ' rebuilds the full table name. The original cast exception is kept as
                        ' InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TranPrice' in table 'pvLorvoVexPositionMstHstSelectCur"& _ 
                                "rentFWDHoldingByStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning any Double here replaces a DBNull, so IsTranPriceNull returns
                    ' False afterwards.
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettCurrency is nullable. Reading it while the cell is DBNull throws
            ''' StrongTypingException, so test IsSettCurrencyNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Try 
                        ' Converting DBNull to String raises InvalidCastException in VB rather
                        ' than yielding Nothing, which is what lets the Catch below detect the
                        ' null case.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.SettCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The same split-literal pattern produces the text "The value for column
                        ' 'SettCurrency' in table
                        ' 'pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock' is DBNull."
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettCurrency' in table 'pvLorvoVexPositionMstHstSelectC"& _ 
                                "urrentFWDHoldingByStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WSPrice is a nullable Double. Its getter and null pair follow the same rules as
            ''' TranPrice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.WSPriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' Only this wrapped exception tells a caller which column was null. The
                        ' bare InvalidCastException from the unguarded columns carries no column
                        ' name.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'WSPrice' in table 'pvLorvoVexPositionMstHstSelectCurrent"& _ 
                                "FWDHoldingByStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.WSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValCode is a nullable String, read through the same Try/Catch wrapper as
            ''' SettCurrency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ValCode' in table 'pvLorvoVexPositionMstHstSelectCurren"& _ 
                                "tFWDHoldingByStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ContractNote is the last nullable column in this row and follows the identical
            ''' pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ContractNoteColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Here the split falls after "pvLorvoVexPositionMstHstSelectC", and
                        ' "urrentFWDHoldingByStock" completes the table name.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ContractNote' in table 'pvLorvoVexPositionMstHstSelectC"& _ 
                                "urrentFWDHoldingByStock' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IsUnitFaceValueNull reads the default version of the cell and reports True only for
            ''' DBNull. An empty or zero value reports False.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsUnitFaceValueNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnitFaceValueColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetUnitFaceValueNull()
                ' Convert.DBNull is the same instance as DBNull.Value. If the column's AllowDBNull
                ' is False, this assignment throws NoNullAllowedException instead of clearing the
                ' cell.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.UnitFaceValueColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Worked sequence: after SetTranPriceNull, IsTranPriceNull returns True and reading
            ''' TranPrice throws StrongTypingException. Assigning TranPrice = 1.5 makes
            ''' IsTranPriceNull return False again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranPriceNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TranPriceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranPriceNull()
                ' Clearing the value counts as a column change. It raises the same events and
                ' row-state transition as assigning a real value.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.TranPriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettCurrencyNull() As Boolean
                ' Checking IsSettCurrencyNull before reading SettCurrency is the only way to avoid
                ' the exception, since the getter offers no default value.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.SettCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettCurrencyNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.SettCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsWSPriceNull() As Boolean
                ' IsWSPriceNull pairs with the WSPrice getter. A True result means that reading
                ' the property will throw.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.WSPriceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetWSPriceNull()
                ' SetWSPriceNull stores DBNull under the same AllowDBNull rule described for
                ' SetUnitFaceValueNull.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.WSPriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsValCodeNull() As Boolean
                ' IsValCodeNull distinguishes a missing code from an empty string, which the
                ' getter returns normally.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetValCodeNull()
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ValCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsContractNoteNull() As Boolean
                ' IsContractNoteNull is the guard for the ContractNote getter.
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ContractNoteColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetContractNoteNull()
                ' SetContractNoteNull is the only typed way to blank ContractNote. Assigning an
                ' empty string stores "" instead, and IsContractNoteNull then stays False.
                Me(Me.tablepvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock.ContractNoteColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EodExchangeCheckDCIRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This field caches the owning table with its typed class, so accessors can reach the
            ''' named column objects. It is set once in the constructor, before any property can
            ''' run.
            ''' </summary>
            Private tablesp_EodExchangeCheckDCI As sp_EodExchangeCheckDCIDataTable
            
            ''' <summary>
            ''' DataRow needs a DataRowBuilder, which only a DataTable supplies. As a result, these
            ''' rows are produced by the table's row-creation methods, and Friend keeps code outside
            ''' this assembly from calling this constructor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' MyBase.New must run first. It attaches the row to its table, and Me.Table is
                ' only meaningful after that.
                MyBase.New(rb)
                ' The CType throws InvalidCastException if the builder came from a table that is
                ' not an sp_EodExchangeCheckDCIDataTable. Each row class therefore only works with
                ' its matching table class.
                Me.tablesp_EodExchangeCheckDCI = CType(Me.Table,sp_EodExchangeCheckDCIDataTable)
            End Sub
            
            ''' <summary>
            ''' All five columns of this row are nullable. Each getter wraps DBNull as
            ''' StrongTypingException, and each has an Is/Set null pair below.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_EodExchangeCheckDCI.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message joins "'sp_EodExchangeCheckDCI' is" and " DBNull." The
                        ' leading space of the second literal keeps the words apart.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'sp_EodExchangeCheckDCI' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodExchangeCheckDCI.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurrencyPair() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_EodExchangeCheckDCI.CurrencyPairColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyPair' in table 'sp_EodExchangeCheckDCI' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodExchangeCheckDCI.CurrencyPairColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PassFlag returns an Integer only when the cell is set. Guard the read, for example
            ''' with If Not r.IsPassFlagNull() AndAlso r.PassFlag &lt;&gt; 0, because And without
            ''' AndAlso would still evaluate the getter and throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PassFlag() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_EodExchangeCheckDCI.PassFlagColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PassFlag' in table 'sp_EodExchangeCheckDCI' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodExchangeCheckDCI.PassFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Message is a nullable String. A DBNull cell throws here rather than returning
            ''' Nothing or an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Message() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_EodExchangeCheckDCI.MessageColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Message' in table 'sp_EodExchangeCheckDCI' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodExchangeCheckDCI.MessageColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FXSource is a nullable Short. Assigning an out-of-range Integer from an Option
            ''' Strict Off caller raises OverflowException before the setter runs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FXSource() As Short
                Get
                    Try 
                        ' Only InvalidCastException is caught. An OverflowException raised while
                        ' converting a stored value to Short would escape without the
                        ' StrongTypingException wrapper.
                        Return CType(Me(Me.tablesp_EodExchangeCheckDCI.FXSourceColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FXSource' in table 'sp_EodExchangeCheckDCI' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_EodExchangeCheckDCI.FXSourceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockCurrencyNull() As Boolean
                ' IsStockCurrencyNull tests the cached table's column object against the row's
                ' current data.
                Return Me.IsNull(Me.tablesp_EodExchangeCheckDCI.StockCurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockCurrencyNull()
                ' Storing DBNull clears StockCurrency, subject to the column's AllowDBNull
                ' setting.
                Me(Me.tablesp_EodExchangeCheckDCI.StockCurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurrencyPairNull() As Boolean
                ' IsCurrencyPairNull should be checked before reading CurrencyPair, whose getter
                ' throws on DBNull.
                Return Me.IsNull(Me.tablesp_EodExchangeCheckDCI.CurrencyPairColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurrencyPairNull()
                Me(Me.tablesp_EodExchangeCheckDCI.CurrencyPairColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPassFlagNull() As Boolean
                ' A True result from IsPassFlagNull means that reading PassFlag will throw
                ' StrongTypingException.
                Return Me.IsNull(Me.tablesp_EodExchangeCheckDCI.PassFlagColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPassFlagNull()
                ' After SetPassFlagNull, IsPassFlagNull returns True until PassFlag is assigned an
                ' Integer again.
                Me(Me.tablesp_EodExchangeCheckDCI.PassFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMessageNull() As Boolean
                ' IsMessageNull separates an absent message from an empty one, which the Message
                ' getter returns normally.
                Return Me.IsNull(Me.tablesp_EodExchangeCheckDCI.MessageColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMessageNull()
                Me(Me.tablesp_EodExchangeCheckDCI.MessageColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFXSourceNull() As Boolean
                ' IsFXSourceNull guards the Short getter for FXSource.
                Return Me.IsNull(Me.tablesp_EodExchangeCheckDCI.FXSourceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFXSourceNull()
                ' SetFXSourceNull is the only typed way to clear FXSource, because the property
                ' setter accepts only a Short value.
                Me(Me.tablesp_EodExchangeCheckDCI.FXSourceColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_EodLCDCheckBNDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' This constructor follows the same builder-only pattern as sp_EodExchangeCheckDCIRow.
            ''' It is reached through the table, not through New in calling code.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table before the typed reference below
                ' is taken.
                MyBase.New(rb)
                ' This caches the sp_EodLCDCheckBNDDataTable for this row's accessors. The cast
                ' fails with InvalidCastException if the row was built by any other table type.
                Me.tablesp_EodLCDCheckBND = CType(Me.Table,sp_EodLCDCheckBNDDataTable)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
