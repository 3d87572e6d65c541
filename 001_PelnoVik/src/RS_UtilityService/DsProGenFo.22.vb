' Gives typed, per-column access to the cells of two DataRow subclasses nested in the DsProGenFo
' DataSet: one row type for an instruction history table and one for an instruction table. Each
' property reads or writes its cell through the DataRow indexer. The key is a DataColumn object
' taken from the owning typed table, which the row holds in a field; the instruction row's
' constructor sets that field once. Getters turn the stored Object into the property type with
' CType, which Option Strict Off resolves at run time, so a DBNull cell throws. In the instruction
' row, all but three getters rewrap that failure as StrongTypingException naming the column, while
' the history row's getters let the raw InvalidCastException through. Setters hand the typed value
' back to the DataRow, which converts it to the column's type and raises the table's column-change
' events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class DsProGenFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class FoDORDAVIOInstructionTrnHstRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes PriceType on a history row by passing the column object held by the
            ''' cached history table to the indexer. This avoids a lookup of the column by its name
            ''' on every access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceType() As String
                Get
                    ' There is no Try here. A DBNull cell makes CType throw a plain
                    ' InvalidCastException instead of the StrongTypingException the instruction
                    ' row uses, so test Me.IsNull with the same column first whenever this cell
                    ' may be empty.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceTypeColumn),String)
                End Get
                Set
                    ' Assigning through the indexer makes the DataRow convert value to the
                    ' column's DataType and raise ColumnChanging and ColumnChanged on the table. A
                    ' read-only column or a value that cannot be converted throws at this line,
                    ' before anything is stored.
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PriceMax and PriceMin are separate columns with separate setters. Nothing in either
            ''' accessor compares the two, so a row can hold a minimum above its maximum unless
            ''' callers check.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceMax() As Double
                Get
                    ' Because Option Strict is Off, CType from Object is resolved at run time, so
                    ' any stored value that has a conversion to Double is accepted. Only DBNull,
                    ' or a value with no such conversion, ends in InvalidCastException.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMaxColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMaxColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PriceMin() As Double
                Get
                    ' Behaves like PriceMax. A DBNull cell throws InvalidCastException straight to
                    ' the caller, with no column name in the message.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMinColumn),Double)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.PriceMinColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' When Remark holds DBNull, this getter throws rather than returning Nothing or a
            ''' blank string. It never returns Nothing for an empty cell, so a caller wanting a
            ''' blank must test IsNull first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remark() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.RemarkColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.RemarkColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType to Date unboxes the stored DateTime as it is. A DBNull cell has no Date form,
            ''' so the getter throws instead of yielding Date.MinValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExpiryDate() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.ExpiryDateColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.ExpiryDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Email_Status and Status are independent String columns. Writing one leaves the other
            ''' unchanged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Email_Status() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Email_StatusColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Email_StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter only stores the text. No set of allowed Status values is checked in this
            ''' accessor, so any string the column accepts is written.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Status() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.StatusColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.StatusColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Created_TimeStamp and Created_User form one pair of columns, and the Cancelled and
            ''' Executed pairs below follow the same shape. Setting a timestamp never fills in its
            ''' matching user column, or any other pair, so each pair is assigned separately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_TimeStamp() As Date
                Get
                    ' Returns the Date exactly as stored, with no conversion between local and
                    ' universal time. Any time-zone handling depends on how the value was written.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_TimeStampColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_TimeStampColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Created_User() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_UserColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Created_UserColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Like the Created pair, this timestamp and Cancelled_User are written independently.
            ''' A row can carry a cancellation time with no user, or the reverse.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cancelled_TimeStamp() As Date
                Get
                    ' A row that was never cancelled would typically hold DBNull here. Reading
                    ' this property on such a row throws, so test IsNull on the column before
                    ' calling it.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_TimeStampColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_TimeStampColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Cancelled_User() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_UserColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Cancelled_UserColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same shape as the Cancelled pair. The getter has no guard, so an empty execution
            ''' time throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Executed_TimeStamp() As Date
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_TimeStampColumn),Date)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_TimeStampColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The setter stores whatever String it is given. It has no typed way to put DBNull
            ''' back into this cell.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Executed_User() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_UserColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrnHst.Executed_UserColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class FoDORDAVIOInstructionTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Friend limits construction to this assembly. A DataRowBuilder cannot be created by
            ''' outside code, so instances come from the owning DataTable, for example through
            ''' NewRow, and never from New elsewhere.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first because it attaches the row to its table.
                ' Without it, Me.Table would not be set for the cast on the next line.
                MyBase.New(rb)
                ' Every accessor below reaches its column through this cached table. The row must
                ' belong to a FoDORDAVIOInstructionTrnDataTable; any other table makes this cast throw
                ' InvalidCastException while the row is being built.
                Me.tableFoDORDAVIOInstructionTrn = CType(Me.Table,FoDORDAVIOInstructionTrnDataTable)
            End Sub
            
            ''' <summary>
            ''' This getter has no Try, and neither do those for qRepresentativeID and qProductType.
            ''' For these three, DBNull surfaces as InvalidCastException rather than
            ''' StrongTypingException, so a handler catching only StrongTypingException misses them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInstructionID() As String
                Get
                    ' Because the row holds its typed table in a field, the column lookup here
                    ' costs one field read plus a property read.
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qInstructionIDColumn),String)
                End Get
                Set
                    ' Writing a new value into an identifier column goes through the same indexer
                    ' checks as any other column. Any key or uniqueness constraint defined on the
                    ' table is enforced by the DataTable at this assignment.
                    Me(Me.tableFoDORDAVIOInstructionTrn.qInstructionIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads and writes the representative identifier with the same unguarded pattern as
            ''' qInstructionID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRepresentativeID() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qRepresentativeIDColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qRepresentativeIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unlike the three identifier getters, this one wraps the conversion in a Try. A
            ''' DBNull cell reaches the caller as StrongTypingException, with the table and column
            ''' named in the message.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.TradeDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' The message always says DBNull, but every InvalidCastException from the
                        ' CType above lands here. The real conversion failure is kept as
                        ' InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'TradeDate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts only a Date, so this property cannot clear the cell back
                    ' to DBNull.
                    Me(Me.tableFoDORDAVIOInstructionTrn.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeDate and SettleDate are stored independently. Nothing here makes the settlement
            ''' date fall on or after the trade date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.SettleDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'SettleDate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.SettleDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A transaction code read from an empty cell throws StrongTypingException. Callers
            ''' that treat a missing code as a normal case should test IsNull on this column first.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qTrnCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qTrnCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded pattern as qTrnCode. The fund code is just the stored string, with no
            ''' lookup or validation in this accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded pattern. A DBNull stock code throws StrongTypingException instead of
            ''' returning Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qProductType is one of the three unguarded getters. An empty product type throws
            ''' InvalidCastException directly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded pattern as the other code columns, with the original cast failure kept
            ''' as the inner exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.qCPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qCPCode' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Unit is Decimal, so a quantity such as 0.1 keeps its exact decimal value. The Double
            ''' columns below hold only the nearest binary value, so 0.1 + 0.2 in Double gives
            ''' 0.30000000000000004.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Unit() As Decimal
                Get
                    Try 
                        ' Runtime CType also accepts a stored Double or Integer and converts it to
                        ' Decimal. Only DBNull or an unconvertible value reaches the Catch.
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.UnitColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.UnitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Price is a Double, not a Decimal like Unit. Multiplying Price by Unit therefore
            ''' mixes the two types, and the conversion needed for that product is left to the
            ''' caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        ' As with Unit, the Catch turns an empty Price cell into
                        ' StrongTypingException rather than returning zero. A DBNull price is
                        ' never read as 0.
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.PriceColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DCI_CurrencyPair is its own column, separate from DCI_BaseCurrency and
            ''' DCI_AltCurrency. None of these setters derives one from the others, so they can
            ''' disagree unless callers keep them in step.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_CurrencyPair() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_CurrencyPairColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_CurrencyPair' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_CurrencyPairColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded like the other DCI columns. Its value is not checked against
            ''' DCI_CurrencyPair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_BaseCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_BaseCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_BaseCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_BaseCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded pattern as DCI_BaseCurrency. An empty cell throws StrongTypingException
            ''' naming DCI_AltCurrency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_AltCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_AltCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_AltCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_AltCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The tenor is held as a Double, so a fractional value such as 0.5 is kept as written.
            ''' No unit or rounding is applied here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_Tenor() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_TenorColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_Tenor' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_TenorColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DCI_SpotRate, DCI_StrikeRate and DCI_Yield are independent Double columns. Setting
            ''' the spot or strike rate does not recompute DCI_Yield.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_SpotRate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_SpotRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_SpotRate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_SpotRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded Double pattern as DCI_SpotRate. An empty strike rate throws
            ''' StrongTypingException and is never read as 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_StrikeRate() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_StrikeRateColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_StrikeRate' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_StrikeRateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The yield is stored exactly as assigned. No calculation from the spot or strike rate
            ''' happens in this accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DCI_Yield() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DCI_YieldColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DCI_Yield' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DCI_YieldColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FX_BuyCur and FX_SellCur are separate columns. Nothing here stops both from holding
            ''' the same currency.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_BuyCur() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyCurColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_BuyCur' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyCurColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded String pattern as FX_BuyCur.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_SellCur() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellCurColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SellCur' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellCurColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The buy and sell amounts are Decimal while FX_ExchgRateRetail is Double. No setter
            ''' ties them together, so setting a buy amount of 100 at a rate of 1.5 leaves the sell
            ''' amount as it was rather than 150.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_BuyRetailAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyRetailAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_BuyRetailAmt' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_BuyRetailAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guarded like FX_BuyRetailAmt. An empty sell amount throws and is never read as zero.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_SellRetailAmt() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellRetailAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SellRetailAmt' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_SellRetailAmtColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' A Double rate combined with the Decimal amounts needs an explicit CDec or CDbl in
            ''' caller code. Under Option Strict Off, a mixed expression is converted silently
            ''' instead of being flagged.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_ExchgRateRetail() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_ExchgRateRetailColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The literal is split across two lines with &. The parts join into one
                        ' message of the same form as the other getters.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_ExchgRateRetail' in table 'FoDORDAVIOInstructionTrn' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_ExchgRateRetailColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The settlement currency is stored independently of FX_BuyCur and FX_SellCur. It is
            ''' not checked to be one of them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_SettCurrency() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_SettCurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Same split-literal message as FX_ExchgRateRetail. Once joined, the text
                        ' is identical in form to the single-line messages.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_SettCurrency' in table 'FoDORDAVIOInstructionTrn' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' FX_CurrencyPair is kept apart from FX_BuyCur and FX_SellCur. Changing either
            ''' currency does not update the pair.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FX_CurrencyPair() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.FX_CurrencyPairColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The joined message names FX_CurrencyPair, and the caught
                        ' InvalidCastException stays available as InnerException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'FX_CurrencyPair' in table 'FoDORDAVIOInstructionTrn' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.FX_CurrencyPairColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The DIS_ columns follow the same guarded pattern. An empty fund manager throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DIS_FundManager() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DIS_FundManagerColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Here the split falls just before the final period, and the parts still
                        ' join into the usual message.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DIS_FundManager' in table 'FoDORDAVIOInstructionTrn' is DBNull"& _ 
                                ".",e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DIS_FundManagerColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same guarded String pattern. An empty market cell throws StrongTypingException
            ''' naming DIS_Market.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DIS_Market() As String
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DIS_MarketColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DIS_Market' in table 'FoDORDAVIOInstructionTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableFoDORDAVIOInstructionTrn.DIS_MarketColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DIS_PriceLimit is a Double, like Price. It is not compared with Price or with the
            ''' PriceMax and PriceMin columns anywhere in these accessors.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DIS_PriceLimit() As Double
                Get
                    Try 
                        Return CType(Me(Me.tableFoDORDAVIOInstructionTrn.DIS_PriceLimitColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        ' The trailing empty literal adds nothing, so the full message is the same
                        ' as the one on the first line.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DIS_PriceLimit' in table 'FoDORDAVIOInstructionTrn' is DBNull."& _ 
                                "",e)
                    End Try
                End Get
                Set
                    ' As with every setter here, only a Double can be written, so this property
                    ' cannot reset the limit to DBNull.
                    Me(Me.tableFoDORDAVIOInstructionTrn.DIS_PriceLimitColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
