Option Strict Off
Option Explicit On

Imports System

Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetDerHoldingSelectRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode lets the debugger step over these accessors under Just My Code.
        ''' GeneratedCode records the tool that produced them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                ' This getter has no Try block. A DBNull in this column therefore reaches the
                ' caller as the cast's own InvalidCastException, not as StrongTypingException.
                ' Callers should treat TestValue and the other unwrapped columns up to KeyInBy as
                ' always filled.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TestValueColumn),Decimal)
            End Get
            Set
                ' The parameter is a Decimal, so this setter can never store DBNull. Passing
                ' Nothing gives 0D, not an empty value. Writing to an Unchanged row moves its
                ' RowState to Modified. Inside BeginEdit, the write lands in the Proposed version
                ' until EndEdit.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.TestValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' vaHedgeTagKey has no Try block, so a DBNull read fails with the runtime's own
        ''' InvalidCastException. That message names the DBNull type but not the column, so the
        ''' failing column has to be found from the stack trace.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                ' The DataRow indexer reads the Default version: the Proposed value while an edit
                ' begun with BeginEdit is open, otherwise Current. A value written through this
                ' property inside such an edit is therefore read back at once, before EndEdit
                ' commits it.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaHedgeTagKeyColumn),String)
            End Get
            Set
                ' Under Option Strict Off a non-String argument is converted before this line
                ' runs, so vaHedgeTagKey = 42 stores the text "42". If the column has a MaxLength,
                ' a longer string is refused with ArgumentException and the previous value stays
                ' in the row.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                ' Integer is used here as a flag. Nothing in this accessor limits it to 0 or 1, so
                ' any Integer is stored as given.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                ' Under Option Strict Off a Boolean can be assigned here, but VB converts True to
                ' -1, not 1. Writing True and then testing iMultiEvtFlag = 1 gives False, so
                ' compare against the value actually written or test for nonzero.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                ' Double is binary floating point. For example, 0.1 + 0.2 gives
                ' 0.30000000000000004, so compare fPriceMultiple, fRefPrice and Duration against a
                ' tolerance, not with =.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fPriceMultipleColumn),Double)
            End Get
            Set
                ' This setter rejects neither Double.NaN nor infinity. A division such as 1.0 /
                ' 0.0 upstream stores PositiveInfinity. A stored NaN makes every =, < and >
                ' comparison on fPriceMultiple return False, even a comparison with itself.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                ' The getter returns the unboxed Double by value, so changing the returned number
                ' never alters the row; only the setter below does.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fRefPriceColumn),Double)
            End Get
            Set
                ' Each write goes through the row, which raises the table's ColumnChanging and
                ' ColumnChanged events. A ColumnChanging handler can replace the proposed value or
                ' throw, so the stored fRefPrice may differ from the argument passed in.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.fRefPriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' iDelta is a signed Short read without a Try block; negative values come back exactly as
        ''' stored, and the getter applies no range check of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' Short holds -32,768 to 32,767. Under Option Strict Off a wider value narrows
                ' without a compile error. If it falls outside that range, it raises
                ' OverflowException at the caller's conversion, before this setter runs.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iDeltaColumn),Short)
            End Get
            Set
                ' A String argument is converted by VB before the setter: iDelta = "12" stores 12,
                ' while iDelta = "abc" throws InvalidCastException at the caller and leaves the
                ' row untouched.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                ' ValFlag has no Try block, like iMultiEvtFlag. A DBNull here surfaces as
                ' InvalidCastException.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValFlagColumn),Integer)
            End Get
            Set
                ' A Long argument is narrowed by the caller's conversion: 3000000000 is above
                ' Integer's maximum of 2,147,483,647 and throws OverflowException before the row
                ' is touched. A Boolean True arrives as -1, as with iMultiEvtFlag.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ValFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                ' After RejectChanges on a Modified row, this getter returns the Duration held in
                ' the Original version again, not the last value set through the property.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DurationColumn),Double)
            End Get
            Set
                ' A Decimal argument converts to Double under Option Strict Off and can lose
                ' exactness: 0.1D becomes the nearest binary Double, which displays as 0.1 but is
                ' not exactly one tenth.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                ' Decimal keeps base-10 digits exactly. For example, 0.1D + 0.2D = 0.3D, so
                ' equality checks on MaturityProfit and TestValue behave as written.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityProfitColumn),Decimal)
            End Get
            Set
                ' A Double argument is converted to Decimal before this runs. That conversion
                ' keeps at most 15 significant digits, so 1.0 / 3.0 stores 0.333333333333333D. A
                ' Double beyond Decimal's range of about 7.9E28 throws OverflowException instead.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.MaturityProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                ' The cast returns the stored text as is, with no trimming or case change, so "A "
                ' and "A" read back as different qInvType values.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qInvTypeColumn),String)
            End Get
            Set
                ' On a row whose RowState is Deleted this write throws
                ' DeletedRowInaccessibleException, the same as a read does; the row's
                ' RejectChanges has to undo the delete before qInvType can be set.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                ' The column is passed as a DataColumn object rather than by name, so no name
                ' lookup runs on each read and no misspelled name can make the lookup fail.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BCCColumn),String)
            End Get
            Set
                ' If a UniqueConstraint covers BCC and EnforceConstraints is on, writing a value
                ' already held by another row throws ConstraintException from this setter.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' KeyInDate is read without a Try block. KeyInDate1 further down is wrapped, so
                ' only the second audit date is treated as possibly missing.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInDateColumn),Date)
            End Get
            Set
                ' Date is a value type, so writing Nothing stores Date.MinValue, not DBNull. A
                ' KeyInDate equal to Date.MinValue can therefore come from a Nothing assignment
                ' rather than from loaded data.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' KeyInBy is read without a Try block and KeyInBy1 is wrapped. A missing value is
                ' reported differently for the two columns.
                Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInByColumn),String)
            End Get
            Set
                ' An empty string is a real value, not DBNull, so KeyInBy = "" leaves the column
                ' filled and the row's IsNull on this column returns False.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInByColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qStockCode1 is the first column read through a Try block, and every property after it in
        ''' this row class has the same read-and-wrap shape.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode1() As String
            Get
                ' Columns read through a Try block can hold DBNull. Reading one that holds DBNull
                ' raises StrongTypingException, with the cast's InvalidCastException kept as the
                ' inner exception. Only InvalidCastException is caught. Any other error from the
                ' row indexer passes through unchanged, such as DeletedRowInaccessibleException
                ' when the row has been deleted.
                Try 
                    ' Callers can avoid the exception path by first testing the row's IsNull with
                    ' the same column. When qStockCode1 is DBNull, IsNull returns True and this
                    ' getter need not run.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCode1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two lines in the middle of the table
                    ' name. The & joins the halves back into one name, so a rename has to edit
                    ' both halves.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode1' in table 'pvLorvoVexPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                ' String is a reference type, so Nothing can be passed here. What the row stores
                ' for Nothing is decided by the DataRow indexer, not by this setter.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qStockCode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEqtLink() As String
            Get
                ' The Try covers only the read. The setter below has no handler, so any error
                ' raised while writing qEqtLink reaches the caller under its own type.
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qEqtLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from System.Data.DataException. A caller's
                    ' Catch of DataException therefore takes this DBNull case, while a Catch of
                    ' InvalidCastException no longer does.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qEqtLink' in table 'pvLorvoVexPositionMstHstGetDerHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qEqtLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qBndLink is independent of qEqtLink, qCshLink and qDerLink. Each of the four link
        ''' columns has its own DBNull state, and each is checked only on its own read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qBndLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qBndLink' in table 'pvLorvoVexPositionMstHstGetDerHoldingSelec"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does not check that the text refers to anything; qBndLink stores
                ' whatever string is passed.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qBndLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCshLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Traced for a DBNull qCshLink, the two halves join into the message: The
                    ' value for column 'qCshLink' in table
                    ' 'pvLorvoVexPositionMstHstGetDerHoldingSelect' is DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvLorvoVexPositionMstHstGetDerHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCshLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Try 
                    ' Each read goes back to the row, so it reflects the latest write. A copy held
                    ' in a local variable keeps the earlier value if the row changes afterwards.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvLorvoVexPositionMstHstGetDerHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qDerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Try 
                    ' A missing ISINCode is reported as StrongTypingException, not returned as
                    ' Nothing or as an empty string.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ISINCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvLorvoVexPositionMstHstGetDerHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' No format check runs here: a code of the wrong length or with lowercase letters
                ' is stored exactly as passed.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ISINCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    ' qAssetClass and ComplianceAssetClass are separate columns. Each one can be
                    ' DBNull on its own, so one being filled says nothing about the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                ' This setter writes only qAssetClass. Setting it never fills or clears
                ' ComplianceAssetClass.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ComplianceAssetClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The break in this literal falls inside the table name at a different point
                    ' than in the other messages. The joined message still carries the full table
                    ' name.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComplianceAssetClass' in table 'pvLorvoVexPositionMstHstGetDer"& _ 
                            "HoldingSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ComplianceAssetClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    ' StockName returns the loaded text unchanged, with no length limit or
                    ' trimming applied on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetDerHoldingSelect"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvLorvoVexPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter adds no limit of its own to Description; only settings on the column
                ' itself, such as MaxLength, can reject a value.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qProductType1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is built only when the Catch runs, so the string join costs
                    ' nothing on a normal read.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qProductType1' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qProductType1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Try 
                    ' An absent IssuedSize is never turned into 0. The getter throws instead, so
                    ' read it only when the column is known to hold a value.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IssuedSizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                ' A String argument is parsed by VB before this setter runs, so IssuedSize = "1e6"
                ' stores 1000000, and text that does not parse throws InvalidCastException at the
                ' caller.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IssuedSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qIssuerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvLorvoVexPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                ' None of these setters calls AcceptChanges, so changes to qIssuerCode and the
                ' other columns stay pending until AcceptChanges or RejectChanges is called on the
                ' row.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qIssuerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    ' Short sector codes have no default on DBNull. The getter throws rather than
                    ' returning 0, so 0 always means a stored zero.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qKLSESectorColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Double argument is rounded half to even by VB's conversion before this setter
                ' runs: 7.5 stores 8 and 6.5 stores 6.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qKLSESectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIntSector1() As Short
            Get
                Try 
                    ' This has the same DBNull rule as qKLSESector. A missing qIntSector1 raises
                    ' StrongTypingException and never returns 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qIntSector1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qIntSector1' in table 'pvLorvoVexPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing qIntSector1 leaves qKLSESector unchanged. Each of the two Short columns
                ' is set on its own and can be DBNull on its own.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qIntSector1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    ' StockCurrency is read as text with no check of its form. A DBNull value
                    ' throws on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetDerHolding"& _ 
                            "Select' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any text is accepted, so "usd" and "USD" are stored as two different values.
                ' Under VB's default binary comparison, code comparing StockCurrency sees them as
                ' unequal.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCountryIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvLorvoVexPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                ' qCountryID is stored as text, so a code such as "01" keeps its leading zero,
                ' which a numeric column would drop.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.qCountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Try 
                    ' Inactive is a Short, not a Boolean. Any Short is accepted on write, and
                    ' nothing here maps it to True or False.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.InactiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvLorvoVexPositionMstHstGetDerHoldingSelec"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing True stores -1 through VB's Boolean-to-Short conversion, and False
                ' stores 0. A test such as Inactive = 1 is therefore False after writing True.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.InactiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Try 
                    ' StockCycle is an Integer. DBNull throws StrongTypingException rather than
                    ' returning 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCycleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                ' StockCycle applies no unit or bound: 0 and negative values are stored and
                ' returned as given.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.StockCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Try 
                    ' LowCostMV is stored as an Integer, so it carries no fractional part. DBNull
                    ' throws rather than reading as 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.LowCostMVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Double argument is rounded half to even by VB's conversion before this runs,
                ' so 2.5 stores 2 and 3.5 stores 4; any fraction is gone before the row sees it.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.LowCostMVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Try 
                    ' ListedFlag is also a Short with no range check. A DBNull value throws on
                    ' read rather than giving 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ListedFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.ListedFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ListedFlag and IslamicFlag are separate Short columns with no check between them; either
        ''' one can be set, or be DBNull, without the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Try 
                    ' IslamicFlag is a Short with no range check. Absent and zero stay distinct,
                    ' because DBNull throws on read.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IslamicFlagColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvLorvoVexPositionMstHstGetDerHoldingSel"& _ 
                            "ect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.IslamicFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate1() As Date
            Get
                Try 
                    ' KeyInDate1 may hold DBNull, while KeyInDate does not go through this path. A
                    ' missing value here raises StrongTypingException naming column KeyInDate1.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInDate1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate1' in table 'pvLorvoVexPositionMstHstGetDerHoldingSele"& _ 
                            "ct' is DBNull.", e)
                End Try
            End Get
            Set
                ' Unlike KeyInDate, this column can be left DBNull. Code that copies KeyInDate1
                ' into KeyInDate must test IsNull first, or the read throws before any copy
                ' happens.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy1() As String
            Get
                Try 
                    ' KeyInBy1 is the nullable pair of KeyInBy. Reading it when absent throws and
                    ' never returns an empty string.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInBy1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy1' in table 'pvLorvoVexPositionMstHstGetDerHoldingSelec"& _ 
                            "t' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing KeyInBy1 does not touch KeyInBy; the two columns are set independently,
                ' and each keeps its own DBNull behaviour on read.
                Me(Me.tablepvLorvoVexPositionMstHstGetDerHoldingSelect.KeyInBy1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
