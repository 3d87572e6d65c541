' Exposes each column of one result row of the pvLorvoVexPositionMstHstGetCashHoldingSelect table
' as a typed read-write property, so callers use field names and CLR types instead of the untyped
' DataRow indexer. Every getter reads the cell through the DataColumn object held by the owning
' table field and converts it with CType. If that conversion fails with InvalidCastException, as
' it does when the cell holds DBNull, the getter rethrows it as a StrongTypingException that names
' the column and keeps the original as its inner exception. Every setter writes straight back
' through the same indexer, so DataSet change tracking, events and column constraints apply. None
' of the properties keeps any state of its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        
        Partial Public Class pvLorvoVexPositionMstHstGetCashHoldingSelectRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor under Just My Code,
            ''' so a conversion failure is reported at the caller's line rather than inside the
            ''' property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DRDiminution() As String
                Get
                    ' The Try covers only the read and the conversion, and only
                    ' InvalidCastException is translated. Other failures from the indexer, such as
                    ' reading a row that has been deleted, reach the caller unchanged.
                    Try 
                        ' The DataRow indexer returns the row's default version, which is the
                        ' proposed value while an edit is open. CType applied to DBNull.Value with
                        ' String as the target throws InvalidCastException instead of returning
                        ' Nothing.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn),String)
                    Catch e As InvalidCastException
                        ' The caught exception is passed as the inner exception, so its own
                        ' conversion message stays available. The line continuation only splits
                        ' the literal, which joins back into one sentence.
                        Throw New StrongTypingException("The value for column 'DRDiminution' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events and, outside an open edit, marks an Unchanged row as
                    ' Modified.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Read the same way as DRDiminution. If the stored value is not already a String,
            ''' CType converts it under Visual Basic rules, so a stored number 12 comes back as the
            ''' text "12".
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CRDiminution() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CRDiminution' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter does no checking of its own. Text longer than the column's
                    ' MaxLength is rejected by the DataRow indexer with an ArgumentException.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CRDiminutionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed as String, so leading zeros in the stored text survive a read and write round
            ''' trip, which a numeric type would drop.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qBankAccNo' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short limits the value to -32768 through 32767.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIntSector() As Short
                Get
                    Try 
                        ' When the cell holds another numeric type, CType narrows it. A stored
                        ' 40000 throws OverflowException, which this Catch does not handle, and a
                        ' stored 2.5 rounds to 2 by banker's rounding rather than being truncated.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qIntSector' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' The value already arrives as a Short, so no narrowing happens on write; it
                    ' is boxed and handed to the indexer.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qIntSectorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double getter. A stored Integer or Decimal widens through CType, and a stored String
            ''' such as "1.5" is parsed using the current culture.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRank() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qRankColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qRank' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' NaN and the infinities are legal Double values and are written exactly as
                    ' given, because nothing here filters them.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Plain String column. On read, only a DBNull cell reaches the Catch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Board() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BoardColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Board' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BoardColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer getter. Under Visual Basic conversion a stored Boolean True becomes -1 and
            ''' False becomes 0. A stored Long above 2147483647 throws OverflowException, which
            ''' escapes the Catch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseCycle() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CloseCycleColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CloseCycle' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.CloseCycleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date maps to System.DateTime. The value keeps whatever Kind the column's
            ''' DateTimeMode gives it, and CType applies no time-zone shift.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LCD() As Date
                Get
                    Try 
                        ' A DBNull cell throws here rather than yielding Date.MinValue. A caller
                        ' that needs a fallback must test the cell with DataRow.IsNull before
                        ' reading it.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LCDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'LCD' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.LCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Handled like LCD. When the two dates are compared, either read can throw on its own
            ''' null cell, so both should be tested before the comparison.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NCD() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.NCDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NCD' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.NCDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column, read and written with the same pattern as qRank.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BndCalc_c() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BndCalc_cColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BndCalc_c' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.BndCalc_cColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal keeps base-10 digits exactly, so 0.1 plus 0.2 gives exactly 0.3 here, unlike
            ''' the Double columns. Mixing the two types converts through CDec or CDbl and can lose
            ''' digits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExFaceValue() As Decimal
                Get
                    Try 
                        ' A stored Double is converted to the nearest Decimal. A magnitude beyond
                        ' about 7.9E28 throws OverflowException, which is not caught here.
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ExFaceValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExFaceValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. Arithmetic on the returned value uses Decimal rules, and under
            ''' Visual Basic overflow checks it throws OverflowException instead of wrapping.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcq() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ExPreAcq' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC and ExPreAcq are separate columns. Each setter touches only its own
            ''' DataColumn, so writing one never changes the other.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExPreAcqSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ExPreAcqSC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ExPreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Distinct from ExPreAcqSC: the two names map to different DataColumn objects on the
            ''' owning table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PreAcqSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PreAcqSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PreAcqSC' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.PreAcqSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal column. A zero that is stored is returned as zero; only a DBNull cell raises
            ''' the StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TestValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.TestValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TestValue' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.TestValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String key column. It is read and written as plain text with no format check in
            ''' either direction.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaHedgeTagKey() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.vaHedgeTagKeyColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'vaHedgeTagKey' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.vaHedgeTagKeyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Typed Integer, so the getter returns any stored number unchanged; nothing restricts
            ''' it to a fixed set of values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iMultiEvtFlag() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iMultiEvtFlagColumn),Integer)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'iMultiEvtFlag' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iMultiEvtFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column. A multiple of 1 and an unset cell are different: the first returns
            ''' 1.0, and the second throws from the getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fPriceMultiple() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fPriceMultipleColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fPriceMultiple' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fPriceMultipleColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double column. Its value comes back only as precisely as a Double can hold it, so a
            ''' stored 0.1 is the nearest binary value, not exactly one tenth.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fRefPrice() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fRefPriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'fRefPrice' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.fRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short column like qIntSector. Short arithmetic on the result can overflow: 200 times
            ''' 200 is 40000, which exceeds 32767 and throws OverflowException under Visual Basic
            ''' checks.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iDeltaColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'iDelta' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date column read like LCD. A value assigned here is stored with the Kind the
            ''' column's DateTimeMode allows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInDate' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. The setter stores whatever text the caller passes, without trimming
            ''' or case changes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInByColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'KeyInBy' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Expr1 is used as the column name as it stands. It is read and written like any other
            ''' String column and is unrelated to Expr2.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr1() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr1Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Expr1' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr1Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' First of four String link columns that share one pattern. Each maps to its own
            ''' DataColumn and fails independently on a null cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qEqtLinkColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qEqtLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qEqtLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as qEqtLink, against the qBndLink column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBndLinkColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qBndLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qBndLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same pattern as qEqtLink, against the qCshLink column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qCshLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qCshLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Last of the link columns. Reading all four in sequence can stop at the first null
            ''' cell, leaving the later ones unread.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qDerLink' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qDerLinkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stored as String. The getter applies no format or check-digit validation, so
            ''' whatever text the row holds is returned as is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ISINCode' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.ISINCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. Comparisons on the returned text are up to the caller, since the
            ''' property does no normalisation.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qAssetClass' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.qAssetClassColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column. MaxLength, if the column sets one, is enforced only on write by the
            ''' indexer and never on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'StockName' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.StockNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String column read through the same CType conversion. A stored non-string value is
            ''' turned into its Visual Basic string form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Description' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.DescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Expr2 is used as the column name as it stands, a separate String column from Expr1
            ''' with the same null behaviour.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Expr2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Expr2' in table 'pvLorvoVexPositionMstHstGetCashHoldingSelect' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Like every setter here, this writes through the indexer and so takes part in
                    ' change tracking until AcceptChanges or RejectChanges is called.
                    Me(Me.tablepvLorvoVexPositionMstHstGetCashHoldingSelect.Expr2Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
