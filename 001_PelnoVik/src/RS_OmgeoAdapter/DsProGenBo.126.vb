' Presents one row of the pvLorvoVexPositionMstHstGetCashHoldingSelect table inside the DsProGenBo
' DataSet as typed properties over the untyped DataRow storage. Each getter takes the column
' object from the owning table field, reads the boxed cell through the DataRow indexer and
' converts it with CType to the declared type. If that conversion fails, which is what happens on
' a DBNull cell, the InvalidCastException is rethrown as a StrongTypingException. Each setter
' writes back through the same indexer, so the DataRow's own type coercion, row versioning and
' column events apply. Paired IsXNull and SetXNull methods for seven columns let callers test or
' clear those cells without a typed read.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Gets or sets qCshLink as a String. For example, a cell holding "X1" returns "X1". A
            ''' DBNull cell makes CType raise InvalidCastException, which the Catch turns into a
            ''' StrongTypingException that keeps the original error as its InnerException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    ' Only InvalidCastException is translated. Any other exception from the column
                    ' lookup, the indexer or the conversion leaves the getter as it is, so a
                    ' caller that catches only StrongTypingException will not handle those.
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Passing e as the inner exception keeps the original conversion failure
                        ' and its stack trace for diagnosis, while the outer message names the
                        ' column and table.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The write goes through the DataRow indexer, so the row converts the value to
                    ' the column's DataType, records the proposed or current version for change
                    ' tracking, and raises the table's ColumnChanging and ColumnChanged events.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read pattern for qDerLink. The column is looked up by its DataColumn object
            ''' from the owning table on every access, not by name or position, so reordering
            ''' columns does not affect it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qDerLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts any String, including an empty one. Nothing in this class
                    ' trims or validates the value before it reaches the row.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns ISINCode exactly as stored, with no format check or case change. Any
            ''' normalisation has to happen before a value is written through the setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISINCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads qAssetClass as a String. The StrongTypingException text names this column and
            ''' table, which identifies the failing cell when several properties are read in one
            ''' expression.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetClass' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockName follows the same read, convert and rethrow path. A caller that wants an
            ''' empty string for a missing name must either catch StrongTypingException or test the
            ''' cell first with the DataRow's own IsNull method.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetCashHoldingSel"& _ 
                                "ect' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning the same text again still goes through the indexer and raises the
                    ' column events.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gets or sets Description as a String. A DBNull cell throws on read instead of
            ''' returning Nothing or an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Expr2 is read and written like the other String cells. Its name says nothing about
            ''' its content, so check what fills the column before relying on its meaning.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IssuedSize converts the boxed cell to Double. A stored 1500000 returns 1500000.0. A
            ''' DBNull cell throws StrongTypingException rather than yielding 0, so a returned zero
            ''' comes from a stored value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IssuedSizeColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IssuedSize' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a Double boxes it and hands it to the row, which converts it to
                    ' the column's DataType if that type is not Double.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IssuedSizeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gets or sets qIssuerCode as a String, using the same DBNull-to-StrongTypingException
            ''' translation as the other text columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIssuerCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qIssuerCode' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIssuerCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads qKLSESector as a 16-bit Short. A stored 12 returns 12, while DBNull throws
            ''' StrongTypingException. Callers doing arithmetic should widen the value before
            ''' summing many rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qKLSESectorColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qKLSESector' in table 'pvLorvoVexPositionMstHstGetCashHoldin"& _ 
                                "gSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qKLSESectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Expr3 is exposed as a Short and behaves like qKLSESector. The setter boxes the
            ''' Short, and the row stores it after any conversion to the column type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr3() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr3Column),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gets or sets qAssetAccType as a String. The getter never returns Nothing for a null
            ''' cell; it throws instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetAccTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'pvLorvoVexPositionMstHstGetCashHold"& _ 
                                "ingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCurrency is returned as stored, with no case folding or padding removal.
            ''' Comparisons against currency text are therefore exact string comparisons unless the
            ''' caller normalises both sides.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetCashHoldi"& _ 
                                "ngSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gets or sets qCountryID as a String. A DBNull cell surfaces as StrongTypingException
            ''' naming qCountryID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCountryIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCountryID' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCountryIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Inactive is a Short, not a Boolean, so callers compare against numbers. A stored 1
            ''' returns 1 and a stored 0 returns 0; any non-zero test has to be written by the
            ''' caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.InactiveColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Inactive' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.InactiveColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCycle reads as a 32-bit Integer. A DBNull cell throws StrongTypingException, so
            ''' a returned 0 is a stored zero and not a missing value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCycleColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'StockCycle' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' LowCostMV is typed Integer and is read through the same unbox-and-convert path.
            ''' Writing a value here replaces the cell through the indexer, with normal change
            ''' tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LowCostMVColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'LowCostMV' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LowCostMVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ListedFlag is a Short flag read by CType. As with Inactive, a stored 1 comes back as
            ''' 1, and interpreting it is left to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ListedFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ListedFlag' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ListedFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IslamicFlag works like ListedFlag: a Short read that throws StrongTypingException on
            ''' DBNull and a setter that writes the boxed Short back to the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IslamicFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'IslamicFlag' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IslamicFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Expr4 reads as a Date. Because Date is a value type, the getter has no Nothing to
            ''' return for a missing value, so a DBNull cell throws StrongTypingException instead of
            ''' yielding Date.MinValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr4() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr4Column),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr4' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assigned Date is stored as given, including its Kind and time-of-day
                    ' part. Nothing here strips the time.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gets or sets Expr5 as a String. Its meaning is not given by the name, so treat the
            ''' content according to whatever fills the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr5() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr5Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr5' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr5Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Gets or sets Expr6 as a String, with the same read and write behaviour as Expr5.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr6() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr6Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Expr6' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr6Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCPCode is a String column. A read on DBNull throws, and a write of any text goes
            ''' straight to the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSele"& _ 
                                "ct' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCshType is read as a String and returned unchanged. Any code that branches on its
            ''' value compares the exact stored text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCshType' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelec"& _ 
                                "t' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ForeignBnk is a Short. For example, a stored 0 returns 0, and a DBNull cell throws
            ''' StrongTypingException naming ForeignBnk.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ForeignBnk() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ForeignBnkColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ForeignBnk' in table 'pvLorvoVexPositionMstHstGetCashHolding"& _ 
                                "Select' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ForeignBnkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Basis reads as an Integer. The getter only unboxes and converts the cell, so any
            ''' rule about allowed Basis values lives outside this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Basis() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BasisColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Basis' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect"& _ 
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CshMstAccruedValuation is exposed as an Integer through the same read, convert and
            ''' rethrow path. This is the last typed property on this row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CshMstAccruedValuation() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CshMstAccruedValuationColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CshMstAccruedValuation' in table 'pvLorvoVexPositionMstHstGet"& _ 
                                "CashHoldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CshMstAccruedValuationColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Tests the qMasterFlag cell for DBNull without any conversion, so it never raises
            ''' StrongTypingException. Call it first to branch before a typed read of that column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterFlagNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterFlagColumn)
            End Function
            
            ''' <summary>
            ''' Stores Convert.DBNull, the same object as DBNull.Value, through the indexer, with
            ''' normal change tracking and column events. Afterwards IsqMasterFlagNull returns True.
            ''' Whether the write is accepted depends on the column's AllowDBNull setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterFlagNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterFlagColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when HistoryDate holds DBNull. Because a Date read cannot return a
            ''' null, this check is the way to tell a missing history date apart from a stored one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsHistoryDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.HistoryDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears HistoryDate to DBNull. IsHistoryDateNull then returns True until a date is
            ''' written back, and RejectChanges on the row restores the previous value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetHistoryDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.HistoryDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when qMasterID holds DBNull. It reads the cell's null state directly,
            ''' so it is safe to call before any conversion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterIDColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into qMasterID through the row indexer, so the change shows up in the
            ''' row state like any other edit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when qProductType holds DBNull, letting the caller supply a default
            ''' instead of catching StrongTypingException from a typed read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqProductTypeNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qProductTypeColumn)
            End Function
            
            ''' <summary>
            ''' Sets qProductType to DBNull. This is the only way offered here to clear it, since a
            ''' typed String setter writes text rather than a null marker.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqProductTypeNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qProductTypeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when PurchaseDate holds DBNull. Check this before reading the date,
            ''' since a null date cannot be represented in a Date value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears PurchaseDate. For example, after this call IsPurchaseDateNull returns True,
            ''' and writing any Date to the column makes it return False again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when MarketValueDate holds DBNull, using the owning table's column
            ''' object to select the cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarketValueDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueDateColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in MarketValueDate. The change is recorded in the row version and
            ''' raises the table's column events.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarketValueDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when MaturityDate holds DBNull, so callers can treat a missing maturity
            ''' separately from a real date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MaturityDateColumn)
            End Function
            
            ''' <summary>
            ''' Sets MaturityDate to DBNull through the indexer. IsMaturityDateNull returns True
            ''' afterwards until a value is written or the change is rejected.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MaturityDateColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
    End Class
    
End Namespace
