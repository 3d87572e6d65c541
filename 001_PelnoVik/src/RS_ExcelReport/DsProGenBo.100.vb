' Gives typed access to one row of the pvLorvoVexPositionMstHstGetCashHoldingSelect table inside
' the DsProGenBo data set. Each property reads its cell through the row's own indexer, using the
' column object held by the row's table reference. It converts the boxed cell with CType and
' rethrows a failed cast as a StrongTypingException. Each setter writes straight back through the
' same indexer, so type and constraint checks are left to the DataRow. The six Is...Null and
' Set...Null pairs at the end test for DBNull and store it for further columns. Since no getter
' here returns a default for DBNull, a caller who may meet an empty cell has to test it first, for
' example with DataRow.IsNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_ExcelReport


Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
        Inherits DataRow
        
        ''' <summary>
        ''' The debugger steps over members marked with these two attributes, and the
        ''' GeneratedCodeAttribute tags them for tools; neither changes run-time behaviour. This
        ''' property maps the qBndLink cell of this row to a String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qBndLink() As String
            Get
                ' The Try guards only against the cast failure. Any other exception from the
                ' indexer passes through unwrapped, such as the ArgumentException raised for a
                ' column object that belongs to another table.
                Try 
                    ' Me(column) returns the cell as Object, and CType converts it to String at
                    ' run time. A text cell comes back unchanged. DBNull.Value cannot become a
                    ' String, so an empty cell raises InvalidCastException here instead of
                    ' returning Nothing or "".
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBndLinkColumn),String)
                Catch e As InvalidCastException
                    ' Worked case: if the qBndLink cell holds DBNull, the cast above fails. The
                    ' caller then receives a StrongTypingException whose message names the column
                    ' and the table, with the original InvalidCastException kept as the inner
                    ' exception. The two literals joined by & form one message.
                    Throw New StrongTypingException("The value for column 'qBndLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer lets the row check the value against the
                ' column's DataType and constraints, and any failure surfaces from this setter
                ' unwrapped. If the row is attached and Unchanged, the write moves its RowState to
                ' Modified.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBndLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The read/write pattern is the same as for qBndLink, applied to the qCshLink column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn),String)
                Catch e As InvalidCastException
                    ' The wrapper never looks at the cell itself. It attaches this fixed DBNull
                    ' text to any InvalidCastException the cast produces.
                    Throw New StrongTypingException("The value for column 'qCshLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                ' The row keeps no separate copy of this value, so the next get reads the cell
                ' again through the indexer.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the qDerLink cell to a String, with the same
        ''' DBNull-to-StrongTypingException rule as the other text columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qDerLink() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qDerLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the ISINCode cell to a String. The getter does no trimming or format
        ''' check, so whatever text the cell holds is what the caller gets.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISINCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn),String)
                Catch e As InvalidCastException
                    ' The message literal is split across two lines at an arbitrary point. The &
                    ' rejoins the pieces, so the text the caller sees is unbroken.
                    Throw New StrongTypingException("The value for column 'ISINCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the qAssetClass cell to a String, and an empty cell is reported as an
        ''' exception rather than returned as an empty value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssetClass' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the StockName cell to a String; reads and writes go through the same
        ''' indexer as every other property here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockName() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the Description cell to a String, and it fails the same way on
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Description' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Expr2 is read and written like the other String columns. Its getter also throws
        ''' StrongTypingException when the cell is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Expr2' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the IssuedSize cell to a Double. Because Double is a value type,
        ''' there is no null to hand back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IssuedSize() As Double
            Get
                Try 
                    ' CType(Object, Double) unboxes or converts the cell at run time. Worked case:
                    ' a cell holding 1500000 comes back as 1500000.0, while a DBNull cell ends in
                    ' the StrongTypingException below rather than 0.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IssuedSizeColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IssuedSize' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                ' The Double is boxed into the cell. Resetting the cell to DBNull has to go
                ' through the indexer with System.Convert.DBNull, because this setter only accepts
                ' a Double.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IssuedSizeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the qIssuerCode cell to a String, with the same null rule as the
        ''' other text columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qIssuerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIssuerCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qIssuerCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIssuerCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the qKLSESector cell to a Short. Its 16-bit range of -32768 to 32767
        ''' limits what can pass through this property, whatever the column itself allows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qKLSESector() As Short
            Get
                Try 
                    ' CType to Short can fail on a DBNull cell, which is caught below. It can also
                    ' fail with an OverflowException if the cell holds a larger number, and that
                    ' exception is not caught, because only InvalidCastException is handled.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qKLSESectorColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qKLSESector' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' With Option Strict Off, a caller may assign an Integer here without an explicit
                ' conversion. Worked case: passing an Integer holding 40000 compiles but raises
                ' OverflowException at the call before the row is touched.
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qKLSESectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Expr3 is a Short column handled exactly like qKLSESector, including the same range limit
        ''' and DBNull behaviour.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr3() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr3Column),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Expr3' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the qAssetAccType cell to a String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetAccTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssetAccType' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the StockCurrency cell to a String. The getter returns the stored
        ''' text as is and performs no lookup or validation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCurrency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCurrencyColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockCurrency' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCurrencyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the qCountryID cell to a String, raising StrongTypingException on
        ''' DBNull like the others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCountryID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCountryIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCountryID' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCountryIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the Inactive cell to a Short. The getter only converts the stored
        ''' number, and nothing here gives its values any meaning.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inactive() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.InactiveColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Inactive' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.InactiveColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the StockCycle cell to an Integer. An empty cell does not read as 0;
        ''' it throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StockCycle() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCycleColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'StockCycle' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockCycleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the LowCostMV cell to an Integer. A stored value outside the Integer
        ''' range would raise an uncaught OverflowException in the cast, not a
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LowCostMV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LowCostMVColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LowCostMV' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LowCostMVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the ListedFlag cell to a Short. Like the other flag columns, it is
        ''' not converted to Boolean here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ListedFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ListedFlagColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ListedFlag' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ListedFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the IslamicFlag cell to a Short, using the same cast and null rule as
        ''' ListedFlag.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IslamicFlag() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IslamicFlagColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'IslamicFlag' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.IslamicFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Expr4 returns a Date, which is System.DateTime, a value type. An empty cell therefore
        ''' cannot come back as Nothing and instead raises StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr4() As Date
            Get
                Try 
                    ' The cast yields the stored DateTime with its Kind unchanged; no time-zone
                    ' adjustment happens in this getter.
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr4Column),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Expr4' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Expr5 is read and written as a String, like the other text columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr5() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr5Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Expr5' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Expr6 is read and written as a String, like Expr5.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Expr6() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr6Column),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Expr6' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the qCPCode cell to a String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCPCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCPCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the qCshType cell to a String, and DBNull again surfaces as
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCshType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qCshType' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the ForeignBnk cell to a Short, with the same range limit and DBNull
        ''' handling as the other Short properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ForeignBnk() As Short
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ForeignBnkColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ForeignBnk' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ForeignBnkColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the Basis cell to an Integer. The value is passed through unchanged,
        ''' with no arithmetic applied in either direction.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Basis() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BasisColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Basis' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BasisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property maps the CshMstAccruedValuation cell to an Integer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CshMstAccruedValuationColumn),Integer)
                Catch e As InvalidCastException
                    ' The column-name part of the message is split mid-word across the two
                    ' literals. The & concatenation restores the full table name in the message
                    ' text.
                    Throw New StrongTypingException("The value for column 'CshMstAccruedValuation' in table 'pvLorvoVexPositionMstHstGetCashHoldi"& _ 
                            "ngSelect' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This function reports whether the qMasterFlag cell holds DBNull. It never converts the
        ''' value, so it cannot raise the cast error that the typed getters throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterFlagNull() As Boolean
            ' DataRow.IsNull with a column object reads the row's default version of the cell. For
            ' a row being edited, that is the proposed value, so the answer reflects uncommitted
            ' edits.
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterFlagColumn)
        End Function
        
        ''' <summary>
        ''' This sub clears the qMasterFlag cell by storing DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterFlagNull()
            ' System.Convert.DBNull is the same object as DBNull.Value. If the column has
            ' AllowDBNull set to False, the row rejects the assignment with
            ' NoNullAllowedException.
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterFlagColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This function tests the HistoryDate cell for DBNull using the same IsNull call as
        ''' IsqMasterFlagNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHistoryDateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.HistoryDateColumn)
        End Function
        
        ''' <summary>
        ''' Setting HistoryDate to DBNull follows the same AllowDBNull rule as SetqMasterFlagNull.
        ''' If the row is attached and Unchanged, this write also marks it Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHistoryDateNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.HistoryDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This function tests the qMasterID cell for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterIDColumn)
        End Function
        
        ''' <summary>
        ''' This sub stores DBNull in the qMasterID cell, subject to the column's AllowDBNull and
        ''' any constraint that uses it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qMasterIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This function tests the qProductType cell for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqProductTypeNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qProductTypeColumn)
        End Function
        
        ''' <summary>
        ''' This sub stores DBNull in the qProductType cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqProductTypeNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qProductTypeColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This function tests the PurchaseDate cell for DBNull. A true result means a typed Date
        ''' read of that cell would not return a usable value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseDateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseDateColumn)
        End Function
        
        ''' <summary>
        ''' This sub stores DBNull in the PurchaseDate cell. It is the only member shown here that
        ''' can empty that column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseDateNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PurchaseDateColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This function tests the MarketValueDate cell for DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarketValueDateNull() As Boolean
            Return Me.IsNull(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueDateColumn)
        End Function
        
        ''' <summary>
        ''' This sub stores DBNull in the MarketValueDate cell. A later IsMarketValueDateNull call
        ''' on the same row returns True until another value is written.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarketValueDateNull()
            Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.MarketValueDateColumn) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class

End Namespace
