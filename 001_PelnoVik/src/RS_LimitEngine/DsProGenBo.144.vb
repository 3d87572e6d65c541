' Typed row classes for three tables of the DsProGenBo DataSet. Each property reads or writes one
' cell of its row by indexing the row with a column object taken from the row's typed table
' reference. Reads convert the boxed cell value with CType. In the position-history row and the
' first four FIFO-holding columns, a DBNull cell surfaces as the InvalidCastException raised by
' that conversion. The remaining FIFO columns and every account-movement column catch that
' exception and rethrow it as StrongTypingException naming the column and table. Paired IsXNull
' and SetXNull members test for or store DBNull without the typed getter, so callers should test
' before reading, and every write goes through the DataRow indexer and its type and null rules.
Option Strict Off
Option Explicit On

Imports System

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexPositionMstHstRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the cell by passing the column object, not its name, to the DataRow indexer. This
        ''' skips a name lookup and throws ArgumentException if the column does not belong to this
        ''' row's table. There is no Try around the CType, so a DBNull cell raises
        ''' InvalidCastException straight from the conversion rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExPreAcqSC() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ExPreAcqSCColumn),Decimal)
            End Get
            Set
                ' Assigning through the indexer checks the value against the column's DataType and
                ' raises the table's ColumnChanging and ColumnChanged events. Outside BeginEdit,
                ' it also moves an Unchanged row to Modified, so a later update will see the
                ' change.
                Me(Me.tableLorvoVexPositionMstHst.ExPreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqSC() As Decimal
            Get
                ' A boxed Decimal cell comes back digit for digit, so a stored 1234.5678 reads as
                ' 1234.5678 with no binary rounding, unlike the Double columns further down.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PreAcqSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TestValue() As Decimal
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.TestValueColumn),Decimal)
            End Get
            Set
                ' The setter takes a Decimal, so with Option Strict Off a Double argument such as
                ' 0.1 is converted to Decimal before the indexer sees it.
                Me(Me.tableLorvoVexPositionMstHst.TestValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vaHedgeTagKey() As String
            Get
                ' CType to String on a DBNull cell throws InvalidCastException instead of
                ' returning Nothing or an empty string, so a missing key cannot be read as blank
                ' through this property.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.vaHedgeTagKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iMultiEvtFlag() As Integer
            Get
                ' Returns whatever integer is stored; nothing here limits the value to particular
                ' flag codes, so any Integer passes through unchanged in both directions.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.iMultiEvtFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fPriceMultiple() As Double
            Get
                ' Double is binary floating point, unlike the Decimal amount columns. A stored 0.1
                ' reads back as the nearest binary value, so equality tests against decimal
                ' literals can fail.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.fPriceMultipleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fRefPrice() As Double
            Get
                ' Read and written as Double like fPriceMultiple, with the same direct conversion
                ' and no DBNull handling.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.fRefPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property iDelta() As Short
            Get
                ' CType to Short range-checks whatever boxed number the cell holds. A boxed
                ' Integer of 40000 would raise OverflowException, since Short covers only -32768
                ' to 32767.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn),Short)
            End Get
            Set
                ' The parameter is Short, so with Option Strict Off an Integer argument of 40000
                ' fails with OverflowException at the call, before the row is touched.
                Me(Me.tableLorvoVexPositionMstHst.iDeltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValFlag() As Integer
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn),Integer)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.ValFlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Duration() As Double
            Get
                ' Same Double conversion as fPriceMultiple; a DBNull cell throws
                ' InvalidCastException here as well.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.DurationColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityProfit() As Decimal
            Get
                ' Decimal keeps exact digits for this amount; reading it when the cell holds
                ' DBNull throws InvalidCastException from the conversion.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.MaturityProfitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                ' Same direct String conversion as vaHedgeTagKey, so an empty cell must hold an
                ' empty string, not DBNull, to read without an exception.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qInvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BCC() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.BCCColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.BCCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CshMstAccruedValuation() As Integer
            Get
                ' Stored and returned as Integer, so this property carries no fractional part.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn),Integer)
            End Get
            Set
                ' With Option Strict Off, a Decimal argument is narrowed to Integer with banker's
                ' rounding before this setter runs: 12.6 becomes 13 and 12.5 becomes 12.
                Me(Me.tableLorvoVexPositionMstHst.CshMstAccruedValuationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PreAcqFC() As Decimal
            Get
                ' Decimal read with no Try, matching PreAcqSC and ExPreAcqSC above.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn),Decimal)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.PreAcqFCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLPrefix() As String
            Get
                ' String read with the same DBNull behaviour as the other string columns of this
                ' row.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.GLPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAgentCode() As String
            Get
                Return CType(Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.qAgentCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Date is a value type, so there is no Nothing to signal an absent value; an empty
                ' cell shows up only as the InvalidCastException from the conversion.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn),Date)
            End Get
            Set
                ' Assigning Nothing from VB passes Date's default value, midnight on 1 January of
                ' year 1, rather than DBNull, so this setter cannot clear the cell.
                Me(Me.tableLorvoVexPositionMstHst.KeyInDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' String read with no Try; a DBNull cell raises InvalidCastException.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.KeyInByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubProductType() As String
            Get
                ' Same String conversion as KeyInBy, with the same behaviour on DBNull.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.SubProductTypeColumn),String)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.SubProductTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CouponRate() As Double
            Get
                ' Double like fRefPrice, so a rate such as 0.05 is held as the nearest binary
                ' value.
                Return CType(Me(Me.tableLorvoVexPositionMstHst.CouponRateColumn),Double)
            End Get
            Set
                Me(Me.tableLorvoVexPositionMstHst.CouponRateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pGetCurrentEquityHoldingByFIFORow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor so every property can
        ''' reach its column objects without casting Me.Table on each access.
        ''' </summary>
        Private tablepGetCurrentEquityHoldingByFIFO As pGetCurrentEquityHoldingByFIFODataTable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these rows, from the DataRowBuilder the
        ''' table supplies when it creates a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base call binds the row to the table carried by the builder; only after it
            ' returns does Me.Table give that table for the cast below.
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the builder's table is of another type, so
            ' each instance is tied to a pGetCurrentEquityHoldingByFIFODataTable.
            Me.tablepGetCurrentEquityHoldingByFIFO = CType(Me.Table,pGetCurrentEquityHoldingByFIFODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                ' Like the next three columns, this getter has no Try, so a DBNull cell raises the
                ' bare InvalidCastException; FreezeUnit and CurrentUFV wrap it instead.
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qMasterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qFundCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                ' Direct String read; a DBNull stock code throws rather than reading as blank.
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn),String)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.qStockCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' Decimal read with no DBNull guard and no IsNull helper in this class, so the
                ' cell is expected to hold a value whenever this is called.
                Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.UnitFaceValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreezeUnit() As Decimal
            Get
                ' Only InvalidCastException is caught, which is what the conversion throws for a
                ' DBNull cell. The StrongTypingException keeps it as InnerException and names the
                ' column and table.
                Try 
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split into two string pieces joined with &, which combine
                    ' into one text ending in DBNull.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreezeUnit' in table 'pGetCurrentEquityHoldingByFIFO' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Any Decimal is stored, including zero. A FreezeUnit of 0 is a real value,
                ' distinct from the DBNull that SetFreezeUnitNull writes and that IsFreezeUnitNull
                ' reports.
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrentUFV() As Decimal
            Get
                ' Same wrapping as FreezeUnit: a DBNull cell becomes StrongTypingException, while
                ' a stored 0 returns 0.
                Try 
                    Return CType(Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrentUFV' in table 'pGetCurrentEquityHoldingByFIFO' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Writing a Decimal replaces any DBNull, after which IsCurrentUFVNull returns
                ' False.
                Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFreezeUnitNull() As Boolean
            ' DataRow.IsNull checks for DBNull without converting, so this is how to test before
            ' reading FreezeUnit. After SetFreezeUnitNull it returns True, and the FreezeUnit
            ' getter would then throw StrongTypingException.
            Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFreezeUnitNull()
            ' Convert.DBNull is the same singleton as DBNull.Value. A column that does not allow
            ' DBNull rejects this write with NoNullAllowedException.
            Me(Me.tablepGetCurrentEquityHoldingByFIFO.FreezeUnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrentUFVNull() As Boolean
            ' Returns True only for DBNull; a CurrentUFV of 0 gives False.
            Return Me.IsNull(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrentUFVNull()
            ' Clears the cell to DBNull; reading CurrentUFV afterwards throws
            ' StrongTypingException until a value is written again.
            Me(Me.tablepGetCurrentEquityHoldingByFIFO.CurrentUFVColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_AccountMovementRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Same construction as the FIFO row: the base call binds the row to its builder's table,
        ''' then the typed table is cached for the column lookups below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesp_AccountMovement = CType(Me.Table,sp_AccountMovementDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLCode() As String
            Get
                ' Every getter in this class wraps its conversion like this, so a DBNull in any
                ' column surfaces as StrongTypingException. Code that catches only
                ' InvalidCastException will not see it.
                Try 
                    Return CType(Me(Me.tablesp_AccountMovement.GLCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLCode' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.GLCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StartBal() As Decimal
            Get
                Try 
                    ' A row can hold a StartBal of 1000.00 while TotDebit is DBNull. Reading
                    ' TotDebit then throws, and IsTotDebitNull tells the two cases apart without
                    ' an exception.
                    Return CType(Me(Me.tablesp_AccountMovement.StartBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartBal' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Decimal replaces any DBNull, after which IsStartBalNull returns False.
                Me(Me.tablesp_AccountMovement.StartBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotDebit() As Decimal
            Get
                Try 
                    ' Same wrapped Decimal read as StartBal; an empty cell is reported, never read
                    ' as 0.
                    Return CType(Me(Me.tablesp_AccountMovement.TotDebitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotDebit' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotCredit() As Decimal
            Get
                Try 
                    ' Wrapped Decimal read; check IsTotCreditNull first when the cell may be
                    ' empty.
                    Return CType(Me(Me.tablesp_AccountMovement.TotCreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotCredit' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EndBal() As Decimal
            Get
                Try 
                    ' The getter only reads the stored cell. Nothing here computes EndBal from
                    ' StartBal, TotDebit or TotCredit, so each of them must be set on its own.
                    Return CType(Me(Me.tablesp_AccountMovement.EndBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndBal' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.EndBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotMov() As Decimal
            Get
                Try 
                    ' Wrapped Decimal read; as with EndBal, the value is read as stored and not
                    ' derived from the other amount columns.
                    Return CType(Me(Me.tablesp_AccountMovement.TotMovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotMov' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.TotMovColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShortGL() As String
            Get
                Try 
                    ' Wrapped String read, so an empty ShortGL must be stored as an empty string
                    ' to read back without an exception.
                    Return CType(Me(Me.tablesp_AccountMovement.ShortGLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortGL' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.ShortGLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetAccType() As String
            Get
                Try 
                    ' A DBNull here is reported through StrongTypingException, not turned into
                    ' Nothing or an empty string.
                    Return CType(Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qAssetAccType' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.qAssetAccTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GLDescription() As String
            Get
                Try 
                    ' Same wrapped String read; the message names GLDescription and
                    ' sp_AccountMovement.
                    Return CType(Me(Me.tablesp_AccountMovement.GLDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLDescription' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.GLDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qRptGrp1ID() As String
            Get
                Try 
                    ' Wrapped String read with the same DBNull reporting as the other string
                    ' columns here.
                    Return CType(Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qRptGrp1ID' in table 'sp_AccountMovement' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.qRptGrp1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AssetCodeDescription() As String
            Get
                Try 
                    ' The message literal is split in two pieces joined with &, like the
                    ' FreezeUnit one; the text still ends in DBNull.
                    Return CType(Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetCodeDescription' in table 'sp_AccountMovement' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_AccountMovement.AssetCodeDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGLCodeNull() As Boolean
            ' DataRow.IsNull checks the cell for DBNull without converting it, so no exception is
            ' thrown for a null GLCode.
            Return Me.IsNull(Me.tablesp_AccountMovement.GLCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGLCodeNull()
            ' Writes DBNull rather than an empty string. Afterwards IsGLCodeNull returns True and
            ' the GLCode getter throws StrongTypingException.
            Me(Me.tablesp_AccountMovement.GLCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStartBalNull() As Boolean
            ' Returns True only for DBNull; a StartBal of 0 is a stored value and gives False.
            Return Me.IsNull(Me.tablesp_AccountMovement.StartBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStartBalNull()
            ' Clears StartBal to DBNull; a column that does not allow DBNull rejects this with
            ' NoNullAllowedException.
            Me(Me.tablesp_AccountMovement.StartBalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotDebitNull() As Boolean
            ' Use this before reading TotDebit when the cell may be empty, to avoid catching
            ' StrongTypingException.
            Return Me.IsNull(Me.tablesp_AccountMovement.TotDebitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotDebitNull()
            ' After this call TotDebit reads as an exception, not as 0, until a Decimal is
            ' assigned again.
            Me(Me.tablesp_AccountMovement.TotDebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotCreditNull() As Boolean
            ' Returns True only for DBNull, so a TotCredit of 0 gives False.
            Return Me.IsNull(Me.tablesp_AccountMovement.TotCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotCreditNull()
            ' Stores DBNull in TotCredit through the indexer, raising the same column change
            ' events as a normal write.
            Me(Me.tablesp_AccountMovement.TotCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEndBalNull() As Boolean
            ' An EndBal of 0 is a stored value and gives False; only DBNull gives True.
            Return Me.IsNull(Me.tablesp_AccountMovement.EndBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEndBalNull()
            ' Clears EndBal; the getter then throws StrongTypingException until a value is
            ' written.
            Me(Me.tablesp_AccountMovement.EndBalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotMovNull() As Boolean
            ' Tests the TotMov cell for DBNull without going through the typed getter.
            Return Me.IsNull(Me.tablesp_AccountMovement.TotMovColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotMovNull()
            ' Stores DBNull in TotMov, after which IsTotMovNull returns True.
            Me(Me.tablesp_AccountMovement.TotMovColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShortGLNull() As Boolean
            ' Returns True for a DBNull ShortGL and False for an empty string, since an empty
            ' string is a stored value.
            Return Me.IsNull(Me.tablesp_AccountMovement.ShortGLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShortGLNull()
            ' Writes DBNull rather than an empty string, so IsShortGLNull reports True afterwards
            ' and the ShortGL getter throws.
            Me(Me.tablesp_AccountMovement.ShortGLColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
