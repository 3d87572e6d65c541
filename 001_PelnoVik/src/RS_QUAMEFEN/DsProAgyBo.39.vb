' Typed row classes nested in the DsProAgyBo dataset give named, typed access to the columns of
' four tables: pGetAgentMasterHstView, sp_GetAgentListing_TranDetails,
' sp_GetAgentListing_TranDetails_Trailer and _AgentMiscCommTrn. Each row keeps a typed reference
' to its owning table, and every property reads or writes a cell through the DataRow indexer,
' passing that table's column object instead of a column name. Getters turn the stored Object into
' the property type with CType. Some getters wrap the InvalidCastException that a DBNull cell
' causes in a StrongTypingException, and matching IsXNull and SetXNull methods test for DBNull or
' store it without going through the typed property. The table creates each row through a
' DataRowBuilder, and the constructor caches the typed table before any property can run.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pGetAgentMasterHstViewRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor, so an exception
            ''' thrown from it appears at the caller's line.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgencySharingRate() As Decimal
                Get
                    ' No DBNull guard here: on a DBNull cell, CType raises InvalidCastException
                    ' straight to the caller, not a StrongTypingException. Me.IsNull on the same
                    ' column object tests for that first without throwing.
                    Return CType(Me(Me.tablepGetAgentMasterHstView.AgencySharingRateColumn),Decimal)
                End Get
                Set
                    ' Setting through the DataRow indexer checks the value against the column's
                    ' type and constraints and raises the table's column-changing and
                    ' column-changed events. It also moves an attached Unchanged row to Modified,
                    ' so the edit is picked up by GetChanges and by a later update.
                    Me(Me.tablepGetAgentMasterHstView.AgencySharingRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' CType to String on a DBNull cell throws InvalidCastException rather than
                    ' returning Nothing, so an empty KeyInBy must be tested with IsNull before
                    ' reading.
                    Return CType(Me(Me.tablepGetAgentMasterHstView.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepGetAgentMasterHstView.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' CType to Date unboxes the stored value. A DBNull cell throws here in the
                    ' same way as the other unguarded getters.
                    Return CType(Me(Me.tablepGetAgentMasterHstView.KeyInDateColumn),Date)
                End Get
                Set
                    ' Value is boxed to Object for the indexer. The column's type check then
                    ' decides whether the Date is accepted.
                    Me(Me.tablepGetAgentMasterHstView.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentComCategory() As String
                Get
                    ' The property name keeps its lower-case q prefix because it mirrors the
                    ' column object qAgentComCategoryColumn on the owning table.
                    Return CType(Me(Me.tablepGetAgentMasterHstView.qAgentComCategoryColumn),String)
                End Get
                Set
                    Me(Me.tablepGetAgentMasterHstView.qAgentComCategoryColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentName() As String
                Get
                    ' Same unguarded pattern as the other properties of this row: callers get
                    ' InvalidCastException, not StrongTypingException, when AgentName is DBNull.
                    Return CType(Me(Me.tablepGetAgentMasterHstView.AgentNameColumn),String)
                End Get
                Set
                    Me(Me.tablepGetAgentMasterHstView.AgentNameColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetAgentListing_TranDetailsRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, set once by the constructor so each property
            ''' reaches its column objects without casting Me.Table again.
            ''' </summary>
            Private tablesp_GetAgentListing_TranDetails As sp_GetAgentListing_TranDetailsDataTable
            
            ''' <summary>
            ''' Friend scope keeps construction inside this assembly, and the DataRowBuilder
            ''' argument ties creation to the owning table's row-creation path rather than to direct
            ''' calls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor has to run first because it binds the row to its table, and
                ' Me.Table only has a value after it returns.
                MyBase.New(rb)
                ' The cast raises InvalidCastException if the builder belongs to any other table
                ' type, so rows of this class can only live in a
                ' sp_GetAgentListing_TranDetailsDataTable.
                Me.tablesp_GetAgentListing_TranDetails = CType(Me.Table,sp_GetAgentListing_TranDetailsDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ColName() As String
                Get
                    ' Example: if ColName holds DBNull, CType throws InvalidCastException. The
                    ' Catch below rethrows it as a StrongTypingException that names the column and
                    ' table, and the original error stays reachable as InnerException.
                    Try 
                        Return CType(Me(Me.tablesp_GetAgentListing_TranDetails.ColNameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Only InvalidCastException is caught. Any other failure in the read, such
                        ' as a row that was removed from its table, passes through unchanged.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ColName' in table 'sp_GetAgentListing_TranDetails' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' The property is typed String, so it cannot carry DBNull. Use SetColNameNull
                    ' to empty the cell.
                    Me(Me.tablesp_GetAgentListing_TranDetails.ColNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ColValue() As String
                Get
                    Try 
                        ' Same DBNull handling as ColName. Calling IsColValueNull first avoids
                        ' paying for an exception on rows where the value is absent.
                        Return CType(Me(Me.tablesp_GetAgentListing_TranDetails.ColValueColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ColValue' in table 'sp_GetAgentListing_TranDetails' is DBN"& _ 
                                "ull.", e)
                    End Try
                End Get
                Set
                    ' Writing here after SetColValueNull replaces the DBNull, and IsColValueNull
                    ' returns False again.
                    Me(Me.tablesp_GetAgentListing_TranDetails.ColValueColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsColNameNull() As Boolean
                ' IsNull returns True when the cell holds DBNull. This is the check to make before
                ' the ColName getter, which throws in that case.
                Return Me.IsNull(Me.tablesp_GetAgentListing_TranDetails.ColNameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetColNameNull()
                ' DBNull goes through the same indexer as the setter, so it fires the same column
                ' events and row-state change. Afterwards IsColNameNull is True and reading
                ' ColName throws StrongTypingException.
                Me(Me.tablesp_GetAgentListing_TranDetails.ColNameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsColValueNull() As Boolean
                ' Counterpart of IsColNameNull for the ColValue column. A name/value pair can have
                ' either side empty on its own.
                Return Me.IsNull(Me.tablesp_GetAgentListing_TranDetails.ColValueColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetColValueNull()
                ' Empties only ColValue. ColName on the same row is left as it was.
                Me(Me.tablesp_GetAgentListing_TranDetails.ColValueColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetAgentListing_TranDetails_TrailerRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Cached typed table for this row, assigned once in the constructor below and read by
            ''' every property.
            ''' </summary>
            Private tablesp_GetAgentListing_TranDetails_Trailer As sp_GetAgentListing_TranDetails_TrailerDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Base constructor first, so that Me.Table refers to the table that produced the
                ' builder.
                MyBase.New(rb)
                ' Fails with InvalidCastException unless the owning table is a
                ' sp_GetAgentListing_TranDetails_TrailerDataTable.
                Me.tablesp_GetAgentListing_TranDetails_Trailer = CType(Me.Table,sp_GetAgentListing_TranDetails_TrailerDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CloseDate() As Date
                Get
                    ' No getter in this row has a Try block, so any DBNull cell shows up as
                    ' InvalidCastException from CType. Code reading rows that may have gaps should
                    ' test Me.IsNull with the column object first.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.CloseDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.CloseDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    ' String codes are returned exactly as stored. Nothing here trims or changes
                    ' case, so comparisons against other tables depend on the stored text
                    ' matching.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qAgentCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qAgentCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qFundCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qStockCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCurrencyCode() As String
                Get
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qCurrencyCodeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qCurrencyCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentRank() As Integer
                Get
                    ' CType to Integer unboxes the stored value. Callers get the number as held in
                    ' the cell, with no range check in this row.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentRankColumn),Integer)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentRankColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrailerComType() As String
                Get
                    ' Returned as stored. This row does not look at qTrailerComType to decide
                    ' whether TrailerRate or TrailerFixAmt applies.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qTrailerComTypeColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.qTrailerComTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrailerRate() As Double
                Get
                    ' TrailerRate is a Double, while Units, AgentAUM and the commission properties
                    ' are Decimal. In VB, mixing them yields a Double, so TrailerRate 0.1 times
                    ' Units 3 gives 0.30000000000000004 instead of Decimal's exact 0.3, unless the
                    ' rate is converted with CDec first.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerRateColumn),Double)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerRateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrailerFixAmt() As Decimal
                Get
                    ' Decimal keeps base-10 amounts exact, so sums of TrailerFixAmt across rows
                    ' carry no binary rounding error.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerFixAmtColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerFixAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Period() As Integer
                Get
                    ' Integer value as stored. This row applies no unit or range to Period.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.PeriodColumn),Integer)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.PeriodColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Units() As Decimal
                Get
                    ' Units and AgentAUM are independent stored cells. Nothing in this row
                    ' computes one from the other.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.UnitsColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.UnitsColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentAUM() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentAUMColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentAUMColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrailerComm() As Decimal
                Get
                    ' TrailerComm and AgentTrailerComm are separate stored values. Changing one
                    ' through its setter leaves the other and TrailerRate untouched.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerCommColumn),Decimal)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.TrailerCommColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AgentTrailerComm() As Decimal
                Get
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentTrailerCommColumn),Decimal)
                End Get
                Set
                    ' Each setter updates only its own cell. Keeping related amounts consistent is
                    ' up to the code that fills the row.
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.AgentTrailerCommColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' The KeyInBy and KeyInDate columns on this table are distinct from the
                    ' columns of the same name on the other tables. Each property resolves them
                    ' through this row's own cached table.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A DBNull KeyInDate throws InvalidCastException here, because Date cannot
                    ' hold DBNull.
                    Return CType(Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablesp_GetAgentListing_TranDetails_Trailer.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class _AgentMiscCommTrnRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Rows of _AgentMiscCommTrn are only created from a DataRowBuilder supplied by their
            ''' table, never by callers outside this assembly.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' Must come first so that the row is attached and Me.Table is set before the cast
                ' below.
                MyBase.New(rb)
                ' Caches the typed table in table_AgentMiscCommTrn for every property of this row.
                ' The cast throws if the row was built for a table of another type.
                Me.table_AgentMiscCommTrn = CType(Me.Table,_AgentMiscCommTrnDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrnID() As String
                Get
                    ' TrnID has no Try block, unlike most columns of this row. A DBNull here
                    ' surfaces as InvalidCastException rather than StrongTypingException.
                    Return CType(Me(Me.table_AgentMiscCommTrn.TrnIDColumn),String)
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.TrnIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Source() As String
                Get
                    Try 
                        ' Example: a row loaded with no Source value makes CType throw. The
                        ' handler turns that into StrongTypingException, and IsSourceNull returns
                        ' True for the same row.
                        Return CType(Me(Me.table_AgentMiscCommTrn.SourceColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.SourceColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Contract() As String
                Get
                    ' Contract, like TrnID and TrnDate, reads without a DBNull wrapper. Check
                    ' Me.IsNull on ContractColumn if it may be empty.
                    Return CType(Me(Me.table_AgentMiscCommTrn.ContractColumn),String)
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.ContractColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TrnDate() As Date
                Get
                    ' Date conversion of the stored value. DBNull raises InvalidCastException
                    ' directly.
                    Return CType(Me(Me.table_AgentMiscCommTrn.TrnDateColumn),Date)
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.TrnDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAgentCode() As String
                Get
                    Try 
                        ' Wrapped read. Test with IsqAgentCodeNull first when rows may carry no
                        ' agent code.
                        Return CType(Me(Me.table_AgentMiscCommTrn.qAgentCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qAgentCode' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.qAgentCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Map_Dealer() As String
                Get
                    Try 
                        ' Map_Dealer and Map_DlrSubCd are read and nulled independently. One can
                        ' be DBNull while the other holds a value.
                        Return CType(Me(Me.table_AgentMiscCommTrn.Map_DealerColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Map_Dealer' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.Map_DealerColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Map_DlrSubCd() As String
                Get
                    Try 
                        Return CType(Me(Me.table_AgentMiscCommTrn.Map_DlrSubCdColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Map_DlrSubCd' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.Map_DlrSubCdColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CommAmt() As Decimal
                Get
                    Try 
                        ' CommAmt and MCommAmt are separate cells with separate null flags. A
                        ' total over rows must skip or default each one where its IsNull method
                        ' returns True, or the getter throws.
                        Return CType(Me(Me.table_AgentMiscCommTrn.CommAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CommAmt' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Takes a Decimal only. To clear the amount, call SetCommAmtNull rather than
                    ' writing 0, because 0 and DBNull stay distinct to IsCommAmtNull.
                    Me(Me.table_AgentMiscCommTrn.CommAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MCommAmt() As Decimal
                Get
                    Try 
                        ' Wrapped read with the same StrongTypingException behaviour as CommAmt.
                        Return CType(Me(Me.table_AgentMiscCommTrn.MCommAmtColumn),Decimal)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MCommAmt' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.MCommAmtColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Currency() As String
                Get
                    Try 
                        ' Returned as stored text. This row does not validate or normalise
                        ' currency codes.
                        Return CType(Me(Me.table_AgentMiscCommTrn.CurrencyColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.CurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CalcFlag() As Short
                Get
                    Try 
                        ' Short holds −32768 to 32767. In a caller compiled with Option Strict
                        ' Off, assigning an Integer such as 40000 to this property compiles but
                        ' throws OverflowException during the implicit narrowing, before the
                        ' setter runs.
                        Return CType(Me(Me.table_AgentMiscCommTrn.CalcFlagColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'CalcFlag' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.CalcFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    Try 
                        ' Unlike the trailer table's KeyInDate, this getter wraps a DBNull failure
                        ' in StrongTypingException.
                        Return CType(Me(Me.table_AgentMiscCommTrn.KeyInDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInDate' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Try 
                        ' Wrapped read. A DBNull KeyInBy produces StrongTypingException with the
                        ' original cast error as InnerException.
                        Return CType(Me(Me.table_AgentMiscCommTrn.KeyInByColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'KeyInBy' in table '_AgentMiscCommTrn' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.table_AgentMiscCommTrn.KeyInByColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSourceNull() As Boolean
                ' Non-throwing DBNull test for Source, to call before the Source getter.
                Return Me.IsNull(Me.table_AgentMiscCommTrn.SourceColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSourceNull()
                ' Stores DBNull through the indexer, which raises column events and marks an
                ' attached Unchanged row as Modified, the same as a normal set.
                Me(Me.table_AgentMiscCommTrn.SourceColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqAgentCodeNull() As Boolean
                ' True when qAgentCode is DBNull. Reading qAgentCode in that state throws
                ' StrongTypingException.
                Return Me.IsNull(Me.table_AgentMiscCommTrn.qAgentCodeColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqAgentCodeNull()
                ' Clears only qAgentCode. Map_Dealer and Map_DlrSubCd keep their values.
                Me(Me.table_AgentMiscCommTrn.qAgentCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMap_DealerNull() As Boolean
                ' Tests Map_Dealer alone. A False result says nothing about Map_DlrSubCd.
                Return Me.IsNull(Me.table_AgentMiscCommTrn.Map_DealerColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMap_DealerNull()
                ' After this, IsMap_DealerNull returns True until a value is assigned through
                ' Map_Dealer.
                Me(Me.table_AgentMiscCommTrn.Map_DealerColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMap_DlrSubCdNull() As Boolean
                ' DBNull test for the dealer sub-code column, independent of the Map_Dealer check.
                Return Me.IsNull(Me.table_AgentMiscCommTrn.Map_DlrSubCdColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMap_DlrSubCdNull()
                ' Writes DBNull to Map_DlrSubCd only, leaving the paired Map_Dealer cell
                ' unchanged.
                Me(Me.table_AgentMiscCommTrn.Map_DlrSubCdColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCommAmtNull() As Boolean
                ' Use before CommAmt in arithmetic. A row where this is True has no amount at all,
                ' which is different from a stored 0.
                Return Me.IsNull(Me.table_AgentMiscCommTrn.CommAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCommAmtNull()
                ' Marks the commission amount as absent. The CommAmt getter then throws until a
                ' Decimal is assigned again.
                Me(Me.table_AgentMiscCommTrn.CommAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMCommAmtNull() As Boolean
                ' Independent of IsCommAmtNull, because either amount can be missing without the
                ' other.
                Return Me.IsNull(Me.table_AgentMiscCommTrn.MCommAmtColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMCommAmtNull()
                ' Clears MCommAmt only. CommAmt is not touched.
                Me(Me.table_AgentMiscCommTrn.MCommAmtColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCurrencyNull() As Boolean
                ' True when no currency is stored. Reading Currency in that state throws
                ' StrongTypingException.
                Return Me.IsNull(Me.table_AgentMiscCommTrn.CurrencyColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCurrencyNull()
                ' Stores DBNull in the currency cell through the indexer, so validation and
                ' row-state tracking apply as for a normal write.
                Me(Me.table_AgentMiscCommTrn.CurrencyColumn) = Global.System.Convert.DBNull
            End Sub
            
        End Class
        
    End Class
    
End Namespace
