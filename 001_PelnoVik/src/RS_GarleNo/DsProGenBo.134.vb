' Gives typed, column-by-column access to rows of two result tables held in a DataSet-derived
' container. The first row type has paired Is...Null and Set...Null members that test a column for
' DBNull or store DBNull in it. The second row type gets its owning table from the DataRowBuilder
' when it is built and keeps it in a typed field. Its properties read and write each column
' through that field. Most getters turn a failed cast into a StrongTypingException, so callers are
' expected to test the matching Is...Null member before reading a column that may be empty.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_BBG_ZALRORENTranCshRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Puts DBNull into the Security column of this row through the DataRow indexer, so a
            ''' null test on that column reports True afterwards. The DebuggerNonUserCode attribute
            ''' here and on every member below makes the debugger step over the member rather than
            ''' into it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurityNull()
                ' Convert.DBNull is the same singleton as DBNull.Value. The write goes through the
                ' normal indexer, so column-changing events fire. An Unchanged row becomes
                ' Modified, while an Added row stays Added.
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SecurityColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the Side column using DataRow.IsNull. That call reads the row's default
            ''' version: the proposed value while an edit is open, and the current value otherwise.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSideNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn)
            End Function
            
            ''' <summary>
            ''' Clears Side and pairs with IsSideNull. After SetSideNull, IsSideNull returns True
            ''' until some other value is written to the column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSideNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.SideColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Indexes by the DataColumn object taken from the cached table field instead of by
            ''' column name, so no name lookup happens on each call.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAccountNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn)
            End Function
            
            ''' <summary>
            ''' Clearing Account does not remove the row or the column. Only this row's cell becomes
            ''' DBNull, and other rows keep their values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAccountNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.AccountColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' An empty string stored in Broker is not DBNull. IsBrokerNull returns False for ""
            ''' and True only when the cell holds DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBrokerNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn)
            End Function
            
            ''' <summary>
            ''' Writes DBNull into Broker. Because this uses the same indexer as ordinary
            ''' assignments, any constraint or event on the column sees the change just like a
            ''' normal value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBrokerNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.BrokerColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' IsNull tells DBNull apart from zero. A stored 0 makes IsPriceNull return False, so a
            ''' caller can distinguish "no price" from "price of zero".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn)
            End Function
            
            ''' <summary>
            ''' Sets Price to DBNull. The change can be undone with RejectChanges before
            ''' AcceptChanges, since the row keeps its original version until then.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.PriceColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether Trade_Flat holds DBNull, using the same default-version rule as the
            ''' other null tests in this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrade_FlatNull() As Boolean
                Return Me.IsNull(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn)
            End Function
            
            ''' <summary>
            ''' Clears Trade_Flat. Together with the members above, it lets a caller mark individual
            ''' fields of a row as empty without touching the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrade_FlatNull()
                Me(Me.tablesp_BBG_ZALRORENTranCsh.Trade_FlatColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_CYSATIX_DailyPositionRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend scope means only code in this assembly can build a row. The DataRowBuilder
            ''' carries the table binding that MyBase.New needs to attach the row to its table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' Caches the owning table as its typed subclass, so each property can reach its
                ' column object directly. The line must run after MyBase.New, because Me.Table is
                ' only set by the base constructor. The CType throws InvalidCastException if the
                ' builder's table is not an sp_CYSATIX_DailyPositionDataTable.
                Me.tablesp_CYSATIX_DailyPosition = CType(Me.Table,sp_CYSATIX_DailyPositionDataTable)
            End Sub
            
            ''' <summary>
            ''' Typed view of the ISIN column. If the cell holds DBNull, the VB string conversion
            ''' throws InvalidCastException, and the getter rethrows it as StrongTypingException
            ''' with the original as InnerException. For example, after SetISINNull this getter
            ''' throws instead of returning Nothing, so test IsISINNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISIN() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ISIN' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigns through the row indexer, so the column's type rules, constraints and
                    ' change events apply to the new string just as they do for a direct indexer
                    ' write.
                    Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This Decimal getter has no Try block. If the cell holds DBNull, CType raises a plain
            ''' InvalidCastException rather than a StrongTypingException, so a handler that catches
            ''' only StrongTypingException will not see it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property POS_CUR_PAR() As Decimal
                Get
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_CUR_PARColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.POS_CUR_PARColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The position date is held as a String, not a DateTime. Any date comparison or
            ''' arithmetic needs parsing by the caller, and sorting these values is textual,
            ''' character by character.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property POS_DATE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'POS_DATE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores whatever text is given, with no date validation at this level. Only
                    ' column-level rules on the table can reject a value.
                    Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' POS_FACE is read the same way as POS_CUR_PAR, with a bare CType to Decimal. Any cast
            ''' failure, DBNull included, reaches the caller as InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property POS_FACE() As Decimal
                Get
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.POS_FACEColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.POS_FACEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SEDOL, PORTFOLIO, CUSIP and CLIENT_ID below all use the same guarded String pattern.
            ''' Only a DBNull cell makes the conversion fail, because Option Strict Off lets VB turn
            ''' other stored types into text.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SEDOL() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SEDOL' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reading PORTFOLIO on a row whose cell is DBNull throws StrongTypingException with
            ''' the message naming 'PORTFOLIO'. The message text is the only thing that tells these
            ''' otherwise identical getters apart in a stack trace.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PORTFOLIO() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PORTFOLIO' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.PORTFOLIOColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Integer-typed, and unlike POS_FACE it has a Try block, so DBNull becomes a
            ''' StrongTypingException. The cast is CType(Object, Integer) under Option Strict Off. A
            ''' stored Int32 of 3 comes back as 3, but a value that cannot convert also lands in the
            ''' catch, and its real cause is kept as InnerException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_FX_RATE() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_FX_RATE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Boxes the Integer into the cell, for example assigning 2 stores the Int32
                    ' value 2 in the row.
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_FX_RATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CUSIP follows the guarded String pattern. An empty string reads back as "" without
            ''' error, while DBNull throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CUSIP() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CUSIP' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.CUSIPColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CLIENT_ID is read through the cached column object, so renaming the column in the
            ''' table does not affect this getter as long as the column field still points to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CLIENT_ID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT_ID' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.CLIENT_IDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_DATE is a String like POS_DATE, so the two can be compared as text but not as
            ''' dates without parsing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_DATE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_PRICE is Decimal like BOOK_VALUE, but this getter wraps the cast in Try. DBNull
            ''' here gives StrongTypingException, while the same condition on BOOK_VALUE gives
            ''' InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_PRICE() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_YIELD is stored as text, so a numeric yield must be parsed by the caller before
            ''' any arithmetic.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_YIELD() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_TYPE, like the other String getters here, returns the stored text unchanged,
            ''' with no trimming or case folding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_TYPE() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_VALUE has no Try block, just like POS_CUR_PAR and POS_FACE, so DBNull surfaces
            ''' as InvalidCastException straight from CType.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_VALUE() As Decimal
                Get
                    Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUEColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The _2, _3 and _4 groups repeat the type, date, yield, price and value set. Every
            ''' member in those groups is String, including price and value, whereas BOOK_PRICE and
            ''' BOOK_VALUE are Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_TYPE_2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_2Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_DATE_2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Yield in the second group is text as well, so any rounding or formatting is whatever
            ''' the stored string already contains.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_YIELD_2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_PRICE_2 is a String, so ordering is by characters. Comparing "10.5" with "9.75"
            ''' puts "10.5" first, because '1' sorts before '9'. Convert to Decimal before comparing
            ''' amounts.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_PRICE_2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message is split with a line continuation only for length. The
                        ' original InvalidCastException is still passed on as InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_VALUE_2 is text, unlike the Decimal BOOK_VALUE. Summing it with BOOK_VALUE
            ''' needs an explicit conversion, and under Option Strict Off an implicit one throws at
            ''' run time if the text is not numeric.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_VALUE_2() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_VALUE_2' in table 'sp_CYSATIX_DailyPosition' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_2Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The third group, from BOOK_TYPE_3 to BOOK_VALUE_3, has the same String layout as the
            ''' second group.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_TYPE_3() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_DATE_3() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_YIELD_3() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_PRICE_3 has the same text-ordering behaviour as BOOK_PRICE_2, so "100" sorts
            ''' before "20".
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_PRICE_3() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_3Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_VALUE_3() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_3Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_VALUE_3' in table 'sp_CYSATIX_DailyPosition' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_3Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The fourth group, from BOOK_TYPE_4 to BOOK_VALUE_4, again uses the guarded String
            ''' pattern, and each member throws StrongTypingException on DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_TYPE_4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_TYPE_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_TYPE_4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_DATE_4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_DATE_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_DATE_4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_YIELD_4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_YIELD_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_YIELD_4Column) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_PRICE_4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_PRICE_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_PRICE_4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BOOK_VALUE_4 is the last column property. Its setter writes through the same indexer
            ''' as all the others, so the row's state rules are the same here too.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BOOK_VALUE_4() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_4Column),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BOOK_VALUE_4' in table 'sp_CYSATIX_DailyPosition' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_CYSATIX_DailyPosition.BOOK_VALUE_4Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This is the guard callers should check before reading ISIN. When it returns True,
            ''' the ISIN getter would throw StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsISINNull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.ISINColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetISINNull()
                ' Writes DBNull to ISIN. A later read of the ISIN property then throws, and
                ' IsISINNull returns True until a new value is set.
                Me(Me.tablesp_CYSATIX_DailyPosition.ISINColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the text date column for DBNull. An empty string still counts as present here,
            ''' so the POS_DATE getter would return "" instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPOS_DATENull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPOS_DATENull()
                ' Clears POS_DATE to DBNull. It pairs with IsPOS_DATENull, following the same
                ' test-then-clear pattern as ISIN.
                Me(Me.tablesp_CYSATIX_DailyPosition.POS_DATEColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for SEDOL. It returns True only for DBNull, so when it is False the SEDOL
            ''' getter returns the stored text without throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSEDOLNull() As Boolean
                Return Me.IsNull(Me.tablesp_CYSATIX_DailyPosition.SEDOLColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
