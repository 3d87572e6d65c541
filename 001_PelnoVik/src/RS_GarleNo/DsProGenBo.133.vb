' Gives typed access to the cells of several result tables held in the DsProGenBo DataSet. Each
' nested row class keeps a reference to its own typed DataTable, takes the column objects from it,
' and reads or writes each cell through the DataRow indexer, casting the stored Object to the
' column's .NET type. Rows are built by ADO.NET through a DataRowBuilder, and every constructor
' here casts Me.Table to the matching table type and stores it before any property can run. Reads
' treat DBNull in two ways: some getters turn the failed cast into a StrongTypingException that
' names the column and table, and the others let the cast exception pass unchanged. No setter
' checks values itself; the DataRow indexer applies the column's type and constraints.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexNavTwrrHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' Every accessor in this row finds its column through this field, so a row only works
            ''' while it belongs to a LorvoVexNavTwrrHstDataTable.
            ''' </summary>
            Private tableLorvoVexNavTwrrHst As LorvoVexNavTwrrHstDataTable
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor and the others like
            ''' it, so a break while stepping lands in the caller rather than inside the row class.
            ''' GeneratedCode marks the member as generator output.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ImpExp() As Decimal
                Get
                    ' The getter does no null check of its own. If the ImpExp cell holds DBNull,
                    ' the CType to Decimal fails and the exception reaches the caller unchanged,
                    ' with no StrongTypingException around it.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.ImpExpColumn),Decimal)
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events and moves an Unchanged row to Modified. A later adapter
                    ' update then sees the change. If the value cannot be converted to the
                    ' column's DataType, the indexer throws ArgumentException and leaves the cell
                    ' as it was.
                    Me(Me.tableLorvoVexNavTwrrHst.ImpExpColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EAV() As Decimal
                Get
                    ' The E, B, C and D groups all use the same shape. Each has three Decimal
                    ' columns (AV, VG and AVLst) and one Double TWRRPrice column, and each
                    ' property is read straight from its column with no null handling.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.EAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.EAVColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EVG() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.EVGColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.EVGColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EAVLst() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.EAVLstColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.EAVLstColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property EAVTWRRPrice() As Double
                Get
                    ' This column is Double, not Decimal like its neighbours, so its value is a
                    ' binary fraction. For example, 0.1 is held only as the nearest binary value.
                    ' Converting it with CDec keeps at most 15 significant digits, so comparing it
                    ' with the Decimal columns can show tiny differences.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.EAVTWRRPriceColumn),Double)
                End Get
                Set
                    ' A Double written here is boxed and stored as is. Assigning a Decimal
                    ' expression compiles under Option Strict Off and is narrowed to Double first,
                    ' which can drop digits beyond Double precision.
                    Me(Me.tableLorvoVexNavTwrrHst.EAVTWRRPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BAV() As Decimal
                Get
                    ' BAV is read the same way as EAV. A DBNull cell fails the Decimal cast.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.BAVColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BVG() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.BVGColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.BVGColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BAVLst() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVLstColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.BAVLstColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BAVTWRRPrice() As Double
                Get
                    ' BAVTWRRPrice has the same Double storage as EAVTWRRPrice, with the same
                    ' precision limits when mixed with the Decimal columns of the B group.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.BAVTWRRPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.BAVTWRRPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CAV() As Decimal
                Get
                    ' CAV is read through the column cached on the row's table, so the row must
                    ' still be attached to a LorvoVexNavTwrrHstDataTable when this runs.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.CAVColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CVG() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.CVGColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.CVGColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CAVLst() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVLstColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.CAVLstColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CAVTWRRPrice() As Double
                Get
                    ' CAVTWRRPrice is Double storage, like the other TWRRPrice columns.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.CAVTWRRPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.CAVTWRRPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DAV() As Decimal
                Get
                    ' DAV completes the fourth group of Decimal columns. The cast here fails on
                    ' DBNull exactly as in the groups above.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.DAVColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DVG() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.DVGColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.DVGColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DAVLst() As Decimal
                Get
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVLstColumn),Decimal)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.DAVLstColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DAVTWRRPrice() As Double
                Get
                    ' DAVTWRRPrice is Double; see EAVTWRRPrice for the precision caveat.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.DAVTWRRPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.DAVTWRRPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property NetTWRRPrice() As Double
                Get
                    ' NetTWRRPrice is another Double column that stands outside the four letter
                    ' groups. It is read and written the same way, with no null handling.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.NetTWRRPriceColumn),Double)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.NetTWRRPriceColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' VB's Date is System.DateTime. A DBNull cell cannot be cast to it, so this
                    ' getter fails on rows with no date.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableLorvoVexNavTwrrHst.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' A DBNull cell fails the String cast, so this getter does not hand back
                    ' Nothing for an empty entry.
                    Return CType(Me(Me.tableLorvoVexNavTwrrHst.KeyInByColumn),String)
                End Get
                Set
                    ' Assigning Nothing stores Nothing in the cell. Whether the column accepts
                    ' that depends on its own settings, which the indexer enforces.
                    Me(Me.tableLorvoVexNavTwrrHst.KeyInByColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class spUpdateTrnDefLCDNCDMatDateRow
            Inherits DataRow
            
            ''' <summary>
            ''' This is set once in the constructor and never reassigned. It holds the typed table
            ''' that owns this row.
            ''' </summary>
            Private tablespUpdateTrnDefLCDNCDMatDate As spUpdateTrnDefLCDNCDMatDateDataTable
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base DataRow constructor attaches the row to the table that the builder
                ' carries, so Me.Table is usable on the next line.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder's table is not a
                ' spUpdateTrnDefLCDNCDMatDateDataTable, so a row of this class cannot exist under
                ' any other table type.
                Me.tablespUpdateTrnDefLCDNCDMatDate = CType(Me.Table,spUpdateTrnDefLCDNCDMatDateDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_BoHoldingCheckRow
            Inherits DataRow
            
            ''' <summary>
            ''' Every accessor and null helper below uses this field to find its column. It is
            ''' filled once, in the constructor.
            ''' </summary>
            Private tablesp_BoHoldingCheck As sp_BoHoldingCheckDataTable
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Caching the typed table here lets each property reach its column object directly
                ' instead of looking up the column by name on each access.
                Me.tablesp_BoHoldingCheck = CType(Me.Table,sp_BoHoldingCheckDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FundCode() As String
                Get
                    ' Unlike the LorvoVexNavTwrrHst getters, every getter in this class guards its
                    ' cast. A failed conversion is turned into a StrongTypingException that
                    ' callers of a typed DataSet can catch.
                    Try 
                        Return CType(Me(Me.tablesp_BoHoldingCheck.FundCodeColumn),String)
                    Catch e As InvalidCastException
                        ' Any InvalidCastException from the cast is reported with this DBNull
                        ' message. The original exception is kept as InnerException, so the real
                        ' cause can still be inspected.
                        Throw New StrongTypingException("The value for column 'FundCode' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A String setter can store Nothing, but SetFundCodeNull is the way to store
                    ' DBNull explicitly.
                    Me(Me.tablesp_BoHoldingCheck.FundCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFUnitFaceValue() As Decimal
                Get
                    Try 
                        ' A DBNull cell here ends in StrongTypingException. Callers that may see
                        ' empty values should test IsBFUnitFaceValueNull first.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BFUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal parameter cannot carry DBNull, so this setter can only store a
                    ' number. Clearing the cell needs SetBFUnitFaceValueNull.
                    Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurUnitFaceValue() As Decimal
                Get
                    Try 
                        ' This getter is guarded the same way as BFUnitFaceValue. Test
                        ' IsCurUnitFaceValueNull before reading when the cell may be empty.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CurUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranUnitFaceValue() As Decimal
                Get
                    Try 
                        ' TranUnitFaceValue follows the same guarded read, and its
                        ' StrongTypingException message names TranUnitFaceValue and
                        ' sp_BoHoldingCheck.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TranUnitFaceValue' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BFCost() As Decimal
                Get
                    Try 
                        ' Example: after SetBFCostNull, IsBFCostNull returns True and reading
                        ' BFCost throws StrongTypingException with the original cast exception
                        ' inside. After BFCost = 12.5D, it returns 12.5.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.BFCostColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BFCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.BFCostColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CurCost() As Decimal
                Get
                    Try 
                        ' This is a guarded Decimal read. Pair it with IsCurCostNull when the
                        ' value may be absent.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.CurCostColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CurCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.CurCostColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranCost() As Decimal
                Get
                    Try 
                        ' This is a guarded Decimal read. Pair it with IsTranCostNull when the
                        ' value may be absent.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.TranCostColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TranCost' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_BoHoldingCheck.TranCostColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Check() As Decimal
                Get
                    Try 
                        ' Check is read like the other Decimal columns. A DBNull cell becomes a
                        ' StrongTypingException that names the column 'Check'.
                        Return CType(Me(Me.tablesp_BoHoldingCheck.CheckColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Check' in table 'sp_BoHoldingCheck' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing a number here replaces any DBNull set earlier by SetCheckNull.
                    Me(Me.tablesp_BoHoldingCheck.CheckColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFundCodeNull() As Boolean
                ' DataRow.IsNull returns True only for DBNull. This lets a caller branch before
                ' the FundCode getter would throw.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.FundCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFundCodeNull()
                ' Convert.DBNull is the same DBNull.Value that IsNull looks for, so IsFundCodeNull
                ' returns True right after this call. If the column disallows nulls, the indexer
                ' rejects this with NoNullAllowedException.
                Me(Me.tablesp_BoHoldingCheck.FundCodeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFUnitFaceValueNull() As Boolean
                ' Checks BFUnitFaceValue for DBNull without casting, so this call never throws
                ' StrongTypingException.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFUnitFaceValueNull()
                ' After this call, the BFUnitFaceValue getter throws until a number is written
                ' again.
                Me(Me.tablesp_BoHoldingCheck.BFUnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurUnitFaceValueNull() As Boolean
                ' Test this before reading CurUnitFaceValue on rows where the column may be empty.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurUnitFaceValueNull()
                ' Stores DBNull through the indexer, so the change raises column events and marks
                ' the row Modified like any other write.
                Me(Me.tablesp_BoHoldingCheck.CurUnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranUnitFaceValueNull() As Boolean
                ' Checks TranUnitFaceValue for DBNull without touching the guarded getter.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranUnitFaceValueNull()
                ' Clears TranUnitFaceValue to DBNull. The matching getter then throws until the
                ' cell is set again.
                Me(Me.tablesp_BoHoldingCheck.TranUnitFaceValueColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsBFCostNull() As Boolean
                ' Returns True both for cells that came back DBNull from the source and for cells
                ' cleared by SetBFCostNull.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.BFCostColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetBFCostNull()
                ' Writes DBNull to BFCost. This is the only way to clear it, because the BFCost
                ' setter takes a Decimal.
                Me(Me.tablesp_BoHoldingCheck.BFCostColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurCostNull() As Boolean
                ' Checks CurCost for DBNull before the guarded getter is used.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.CurCostColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurCostNull()
                ' Clears CurCost to DBNull. This is subject to the column's null rules, as with
                ' every SetXNull here.
                Me(Me.tablesp_BoHoldingCheck.CurCostColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranCostNull() As Boolean
                ' Checks TranCost for DBNull before the guarded getter is used.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.TranCostColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTranCostNull()
                ' Clears TranCost to DBNull. The TranCost getter then throws StrongTypingException
                ' until a new value is set.
                Me(Me.tablesp_BoHoldingCheck.TranCostColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCheckNull() As Boolean
                ' Checks the Check column for DBNull, so the value can be tested without the risk
                ' of an exception.
                Return Me.IsNull(Me.tablesp_BoHoldingCheck.CheckColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCheckNull()
                ' Clears Check to DBNull. IsCheckNull then returns True, and the Check getter
                ' throws.
                Me(Me.tablesp_BoHoldingCheck.CheckColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pv_LorvoVexPositionTrnSelectUnSettleTrnRow
            Inherits DataRow
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor binds the row to the builder's table, which must happen
                ' before Me.Table can be cast below.
                MyBase.New(rb)
                ' If the builder does not come from a
                ' pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable, this cast throws and the row is
                ' never built.
                Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn = CType(Me.Table,pv_LorvoVexPositionTrnSelectUnSettleTrnDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' Only TradeDate is guarded in this class. This String getter and the others
                    ' let a DBNull cast failure reach the caller unchanged.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn),String)
                End Get
                Set
                    ' Like every setter in this class, this writes straight through the indexer,
                    ' which enforces the column's type and null rules.
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qTrnCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qProductTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    ' Remarks has no null handling, so reading an empty remark fails the cast
                    ' rather than giving back Nothing.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.RemarksColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    ' SettleID, SettleGroup and MasterBuyID are plain String columns that are read
                    ' and written with no null handling.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.SettleGroupColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.MasterBuyIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' qFundCode and qCDSAcc follow the same unguarded String pattern as
                    ' qEventTrxID.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qFundCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.qCDSAccColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' TradeDate is the one guarded getter in this class. A failed Date cast
                    ' becomes a StrongTypingException that names TradeDate and this table.
                    Try 
                        Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn),Date)
                    Catch e As InvalidCastException
                        ' The message is split across two string literals joined with &, and it
                        ' reads as one message naming table
                        ' pv_LorvoVexPositionTrnSelectUnSettleTrn.
                        Throw New StrongTypingException("The value for column 'TradeDate' in table 'pv_LorvoVexPositionTrnSelectUnSettleTrn" & _
                                "' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Date value always boxes to a DateTime, so this write cannot store DBNull.
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.TradeDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    ' Unlike TradeDate, ValueDate has no guard. A DBNull cell makes the Date cast
                    ' fail with the raw exception rather than a StrongTypingException.
                    Return CType(Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn),Date)
                End Get
                Set
                    ' Writes the Date straight through the indexer, with the same event and
                    ' row-state effects as the other setters.
                    Me(Me.tablepv_LorvoVexPositionTrnSelectUnSettleTrn.ValueDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
