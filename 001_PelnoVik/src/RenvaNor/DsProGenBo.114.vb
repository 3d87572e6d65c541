' Typed row classes over an ADO.NET DataSet expose the columns of four result tables as named,
' typed properties, so callers read and write cells without indexing by column name or casting
' themselves. Each row reaches its column objects through a reference to its owning typed table,
' which the constructor sets once when the table builds the row. Getters cast the stored object to
' the property's .NET type, and setters pass the value to the inherited DataRow indexer, which
' converts it to the column type and records the change. Only the sp_BoHoldingCheck row, and
' TradeDate on the unsettled-transaction row, turn a DBNull read into a StrongTypingException.
' Only sp_BoHoldingCheck offers IsXNull/SetXNull pairs, and every other getter lets a DBNull read
' fail with the raw cast error.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RenvaNor
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class LorvoVexNavTwrrHstRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' The debugger attribute makes the debugger step over these accessors, and the
            ''' generated-code attribute tags them as tool output. The same pair of attributes sits
            ''' on every member below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EAVTWRRPrice() As Double
                Get
                    ' A cell holding DBNull makes this CType throw InvalidCastException with no
                    ' wrapping and no null check, so a caller that may meet an empty cell must
                    ' test DataRow.IsNull on the column before reading.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.EAVTWRRPriceColumn),Double)
                End Get
                Set
                    ' The Double is boxed and stored through the DataRow indexer, which converts
                    ' it to the column's DataType and raises the table's column-change events.
                    ' Setting a cell on a deleted row throws instead of storing.
                    Me(Me.tableLorvoVexNavTwrrHst.EAVTWRRPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BAV() As Decimal
                Get
                    ' Decimal keeps base-10 digits exactly, unlike the Double price columns. If
                    ' the cell holds another numeric type, CType converts it, and a value beyond
                    ' Decimal's range of about 7.9e28 raises OverflowException. As with every
                    ' getter in this class, DBNull fails the cast.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVColumn),Decimal)
                End Get
                Set
                    ' The Decimal is stored as given, and the column type decides whether a
                    ' further conversion happens inside the indexer.
                    Me(Me.tableLorvoVexNavTwrrHst.BAVColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BVG() As Decimal
                Get
                    ' This read follows the same path as BAV, and an empty cell throws
                    ' InvalidCastException rather than returning zero.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.BVGColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.BVGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BAVLst() As Decimal
                Get
                    ' Like BAV, this returns the stored Decimal unchanged. Any relation between
                    ' the two values rests on code outside this row class.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVLstColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.BAVLstColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BAVTWRRPrice() As Double
                Get
                    ' TWRR price columns are Double, so arithmetic that mixes them with the
                    ' Decimal amounts yields Double under VB widening rules. For example, BAV *
                    ' BAVTWRRPrice gives a Double and can lose exactness, since 0.1 has no exact
                    ' binary form.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVTWRRPriceColumn),Double)
                End Get
                Set
                    ' Under Option Strict Off, a Decimal assigned here converts implicitly to
                    ' Double before boxing, so fractional digits beyond Double precision are
                    ' rounded.
                    Me(Me.tableLorvoVexNavTwrrHst.BAVTWRRPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CAV() As Decimal
                Get
                    ' The CAV group repeats the BAV pattern of amount, VG, Lst and TWRRPrice
                    ' columns, each reached through its own column object on the typed table.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.CAVColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CVG() As Decimal
                Get
                    ' An empty cell raises InvalidCastException here. No null-test helper exists
                    ' in this class for these columns.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.CVGColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.CVGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CAVLst() As Decimal
                Get
                    ' The read is a plain cast of the cell, and the value is not derived from CAV
                    ' or CVG in this code.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVLstColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.CAVLstColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CAVTWRRPrice() As Double
                Get
                    ' This behaves like BAVTWRRPrice: a Double read, with the same precision
                    ' limits when combined with the Decimal amounts.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVTWRRPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.CAVTWRRPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DAV() As Decimal
                Get
                    ' The DAV group follows the same four-column layout as the B and C groups.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.DAVColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DVG() As Decimal
                Get
                    ' The cell is cast straight to Decimal, and DBNull fails the cast.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.DVGColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.DVGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DAVLst() As Decimal
                Get
                    ' The value is read as stored, and nothing here relates it to DAV.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVLstColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.DAVLstColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DAVTWRRPrice() As Double
                Get
                    ' A Double price, read without null handling like the other price columns.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVTWRRPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.DAVTWRRPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetTWRRPrice() As Double
                Get
                    ' The stored Double is returned as-is. This row class does not compute it from
                    ' the B, C and D prices.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.NetTWRRPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.NetTWRRPriceColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' VB Date is System.DateTime, so the cell must hold a DateTime or a value VB
                    ' can convert to one. DBNull throws InvalidCastException.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.KeyInDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' VB's conversion from DBNull to String throws InvalidCastException instead of
                    ' returning Nothing or an empty string, so an unset KeyInBy cannot be read
                    ' without a prior null check.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.KeyInByColumn),String)
                End Get
                Set
                    ' The string is handed to the indexer unchanged, with no trimming or length
                    ' check in this class.
                    Me(Me.tableLorvoVexNavTwrrHst.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spUpdateTrnDefLCDNCDMatDateRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' This field caches the typed owning table so accessors can reach column objects
            ''' without casting Me.Table on each call. It is assigned once, in the constructor.
            ''' </summary>
            Private tablespUpdateTrnDefLCDNCDMatDate As spUpdateTrnDefLCDNCDMatDateDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor must run first, because it binds the row to its table, and
                ' Me.Table is only meaningful after that binding.
                MyBase.New(rb)
                ' The narrowing cast fails with InvalidCastException if the builder came from a
                ' table of another type, so this row class only lives inside its matching typed
                ' table.
                Me.tablespUpdateTrnDefLCDNCDMatDate = CType(Me.Table,spUpdateTrnDefLCDNCDMatDateDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_BoHoldingCheckRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' This holds the typed table reference that every accessor and null helper in this
            ''' class uses to look up its column object.
            ''' </summary>
            Private tablesp_BoHoldingCheck As sp_BoHoldingCheckDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base call binds the row to its table before the next line reads Me.Table.
                MyBase.New(rb)
                ' This is set once here and never reassigned, so every column lookup in this row
                ' goes through the same table instance.
                Me.tablesp_BoHoldingCheck = CType(Me.Table,sp_BoHoldingCheckDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCode() As String
                Get
                    ' The Try exists to turn the cast failure into a typed-DataSet exception that
                    ' callers can catch separately from other cast errors.
                    Try 
                        Return CType(Me(Me.tablesp_BoHoldingCheck.FundCodeColumn),String)
                    Catch e As System.InvalidCastException
                        ' The original InvalidCastException is kept as the inner exception. Any
                        ' InvalidCastException caught here gets this DBNull message, even one with
                        ' another cause.
                        Throw New System.Data.StrongTypingException("The value for column 'FundCode' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' To store a database null, use SetFundCodeNull, which writes DBNull
                    ' explicitly.
                    Me(Me.tablesp_BoHoldingCheck.FundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFUnitFaceValue() As Decimal
                Get
                    Try 
                        ' A DBNull cell throws InvalidCastException here, and the Catch below
                        ' converts it. Call IsBFUnitFaceValueNull first to avoid the exception.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BFUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurUnitFaceValue() As Decimal
                Get
                    Try 
                        ' This has the same read-and-wrap pattern as BFUnitFaceValue. The getter
                        ' never substitutes a default for an empty cell.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CurUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranUnitFaceValue() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' The message is split across three literals, but concatenation gives the
                        ' same text format as the other properties' messages.
                        Throw New System.Data.StrongTypingException("The value for column 'TranUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull" & _ 
                                "."& _ 
                                "", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFCost() As Decimal
                Get
                    Try 
                        ' If IsBFCostNull returns True, this getter throws StrongTypingException,
                        ' so the two are meant to be used together.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.BFCostColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'BFCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.BFCostColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurCost() As Decimal
                Get
                    Try 
                        ' The cell is cast to Decimal, and an empty cell is reported through the
                        ' same wrapped exception as the other columns.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.CurCostColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CurCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.CurCostColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranCost() As Decimal
                Get
                    Try 
                        ' This follows the same wrap-on-DBNull pattern. The value is read as
                        ' stored, with no arithmetic in this class.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.TranCostColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'TranCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.TranCostColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Check() As Decimal
                Get
                    Try 
                        ' Check is read like the cost columns. Any formula linking it to the BF,
                        ' current and transaction values is outside this class.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.CheckColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'Check' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.CheckColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCodeNull() As Boolean
                ' DataRow.IsNull reports whether the current version of the cell is DBNull. It
                ' does not throw on empty cells, which makes it the guard to call before FundCode.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.FundCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCodeNull()
                ' Convert.DBNull is the same object as DBNull.Value. If the column disallows
                ' nulls, the indexer throws NoNullAllowedException instead of storing it.
                Me(Me.tablesp_BoHoldingCheck.FundCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFUnitFaceValueNull() As Boolean
                ' Returns True when BFUnitFaceValue would throw, because both look at the same
                ' column object.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFUnitFaceValueNull()
                ' After this call, IsBFUnitFaceValueNull returns True and the getter throws until
                ' a real Decimal is stored again.
                Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurUnitFaceValueNull() As Boolean
                ' This is the null guard for CurUnitFaceValue, backed by the same column object
                ' the getter reads.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurUnitFaceValueNull()
                ' Writes DBNull through the indexer, so the usual column-change events and
                ' row-state tracking still apply.
                Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranUnitFaceValueNull() As Boolean
                ' This tests the TranUnitFaceValue cell for DBNull without attempting a cast.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranUnitFaceValueNull()
                ' Once this stores DBNull, the TranUnitFaceValue getter throws until a Decimal is
                ' written again.
                Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFCostNull() As Boolean
                ' The null guard paired with BFCost, as used in the example above.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.BFCostColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFCostNull()
                ' A cleared cell is DBNull, which differs from zero: BFCost = 0 stores a value and
                ' leaves IsBFCostNull False.
                Me(Me.tablesp_BoHoldingCheck.BFCostColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurCostNull() As Boolean
                ' The null guard for CurCost, which reads the same column.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.CurCostColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurCostNull()
                ' After this, CurCost throws until it is assigned again.
                Me(Me.tablesp_BoHoldingCheck.CurCostColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranCostNull() As Boolean
                ' The null guard for TranCost.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.TranCostColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranCostNull()
                ' This stores DBNull in TranCost, subject to the column's null rule.
                Me(Me.tablesp_BoHoldingCheck.TranCostColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCheckNull() As Boolean
                ' The null guard for Check.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.CheckColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCheckNull()
                ' This clears Check to DBNull. Reading Check afterwards throws
                ' StrongTypingException.
                Me(Me.tablesp_BoHoldingCheck.CheckColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Friend construction via a DataRowBuilder, as in the other row classes, means the
            ''' owning table creates these rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                ' The base constructor binds the row to its table before Me.Table is cast on the
                ' next line.
                MyBase.New(rb)
                ' This assigns the typed table reference that every accessor in this class uses to
                ' find its column.
                Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn = CType(Me.Table,pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' String cells in this class have no null wrapping, so DBNull surfaces as a
                    ' raw InvalidCastException.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' The string is read directly with no guard, so an empty cell fails the cast.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    ' Remarks also has no null handling, so callers that expect missing remarks
                    ' must test the cell with DataRow.IsNull first.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    ' SettleID is read like the other string columns, with an unguarded cast.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    ' The value is returned exactly as stored. Nothing in this class links it to
                    ' other rows.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    ' This string read has the same DBNull behaviour as qFundCode above it.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' TradeDate alone among this class's columns wraps the cast, so a null
                    ' TradeDate raises StrongTypingException while a null ValueDate raises
                    ' InvalidCastException.
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn),Date)
                    Catch e As System.InvalidCastException
                        ' The two literals join into one continuous message ending in "is
                        ' DBNull.", and the cast error is kept as the inner exception.
                        Throw New System.Data.StrongTypingException("The value for column 'TradeDate' in table 'pv_LorvoVexPositionTrnSelectUnSettleTrn' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' ValueDate has no Try, so DBNull here propagates as the raw
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    ' Like ValueDate, this date read is unwrapped.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.PayDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' MaturityDate is cast straight to Date, with no null handling in this class.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MaturityDateColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    ' AccDate is the last date column and is also unwrapped, so a DBNull cell
                    ' throws InvalidCastException.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.AccDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
