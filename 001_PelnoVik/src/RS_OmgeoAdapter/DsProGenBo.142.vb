' Gives typed access, column by column, to rows of a DataSet subclass, so callers read and write
' cells as String, Date, Double, Short or Decimal instead of untyped objects. Each row type
' reaches its cells through a field that holds its owning typed table. That field is set in a
' Friend constructor by casting the row's Table, and the table's DataColumn objects then serve as
' indexer keys. In the first row type, a getter turns a DBNull cell into a StrongTypingException,
' so callers are expected to call the matching Is...Null function before reading and to use
' Set...Null to clear a cell. The third row type's getters have no such guard.
Option Strict Off
Option Explicit On


Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetMstDistinctByFundStockMasterIDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Reads and writes the qMasterID cell as a String. The key is the DataColumn object
            ''' taken from the owning table rather than a name string, so the lookup does not depend
            ''' on spelling the column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    ' The Try is needed because a VB CType of a DBNull cell to String raises
                    ' InvalidCastException. For example, if qMasterID came back NULL,
                    ' IsqMasterIDNull returns True and this getter throws instead of returning
                    ' Nothing.
                    Try 
                        ' The indexer returns the boxed cell value. CType then applies VB
                        ' conversion rules to it, so a stored String comes back unchanged.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original cast error is kept as InnerException, so callers can catch
                        ' the single StrongTypingException type for every guarded column of this
                        ' row and still inspect the cause.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'sp_GetMstDistinctByFundStockMasterID' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes go straight through the DataRow indexer, so the normal DataRow
                    ' behaviour applies: ColumnChanging and ColumnChanged fire, column constraints
                    ' are checked, and an Unchanged row becomes Modified.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ParcelID follows the same read and write pattern as qMasterID. Its only difference
            ''' is the column object used as the key.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        ' A NULL ParcelID reaches the Catch below rather than returning an empty
                        ' string, so an empty string and NULL stay distinguishable to callers.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The message names ParcelID and the table, which identifies the failing
                        ' column when several typed reads sit in one expression.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'sp_GetMstDistinctByFundStockMasterID' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning a String here stores a real value. To blank the cell, call
                    ' SetParcelIDNull instead.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type, so this getter has no Nothing to hand back for a NULL cell. It
            ''' can only throw, which is why IsMaturityDateNull has to be checked before every read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        ' A stored DateTime is unboxed by the CType. A DBNull cell cannot be
                        ' converted and falls into the Catch.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' Same translation as the other guarded getters. A caller sees
                        ' StrongTypingException, never the raw InvalidCastException.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'sp_GetMstDistinctByFundStockMaste"& _ 
                                "rID' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Date assigned here, including Date.MinValue, is stored as a real value.
                    ' Only SetMaturityDateNull puts DBNull back in the cell.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Because the getter throws on NULL instead of defaulting, a NULL yield and a stored 0
            ''' stay distinct. A NULL cell gives IsPurchaseYTMNull True and a throw here; a cell
            ''' holding 0.0 gives IsPurchaseYTMNull False and a return of 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        ' A boxed Double is returned as is. CType's VB rules would also widen a
                        ' numeric cell of another type instead of failing.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_GetMstDistinctByFundStockMasterI"& _ 
                                "D' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting a Double always stores a value, so IsPurchaseYTMNull is False
                    ' immediately afterwards.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qInvType uses the same guarded String pattern. Check IsqInvTypeNull first if the
            ''' column can be NULL.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Try 
                        ' Reached only for a non-DBNull String cell; the DBNull case goes to the
                        ' Catch.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qInvType' in table 'sp_GetMstDistinctByFundStockMasterID' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing here raises the usual column-change events and marks an Unchanged
                    ' row as Modified.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull, given the column object, returns True exactly when the cell holds
            ''' DBNull. Call this before reading that column through a typed accessor.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                ' Passing the DataColumn rather than a name avoids a name lookup and cannot
                ' silently pick a different column.
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears the qFundCode cell by storing DBNull. Afterwards IsqFundCodeNull returns
            ''' True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                ' Convert.DBNull is the same object as DBNull.Value. Storing it is how a cell is
                ' marked NULL in a DataRow, and the write is tracked like any other edit.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same null test for the qStockCode cell, using the owning table's column object.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                ' Returns False for an empty string: only DBNull counts as null here.
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears the qStockCode cell. A later DataAdapter update would send NULL for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                ' The write goes through the indexer, so the row's state and change events update
                ' just as for a value write.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the qMasterID getter. When this returns True, reading qMasterID throws
            ''' StrongTypingException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                ' Checks the same column object the qMasterID property reads, so the test and the
                ' read always refer to the same cell.
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn)
            End Function
            
            ''' <summary>
            ''' After this call IsqMasterIDNull is True, and a later qMasterID read throws until a
            ''' value is set again.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                ' Stores DBNull in the qMasterID cell through the indexer.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the ParcelID getter. A True result means the getter would throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                ' An empty-string ParcelID is a value, so this returns False for it.
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn)
            End Function
            
            ''' <summary>
            ''' The only way offered here to return ParcelID to NULL, since the String setter stores
            ''' whatever it is given.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                ' Stores DBNull in the ParcelID cell, which puts it back into the state
                ' IsParcelIDNull reports as True.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The MaturityDate getter cannot return a value for NULL, so this check is the only
            ''' non-throwing way to learn that the date is absent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                ' Tests the same column the MaturityDate property uses.
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn)
            End Function
            
            ''' <summary>
            ''' A Date value cannot express NULL, so clearing has to go through this method rather
            ''' than the MaturityDate setter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                ' After this runs, IsMaturityDateNull is True and reading MaturityDate throws
                ' StrongTypingException.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Distinguishes a NULL yield from a stored 0, which the Double getter cannot do
            ''' without throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseYTMNull() As Boolean
                ' Returns True only for DBNull; 0.0 or a negative number returns False.
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn)
            End Function
            
            ''' <summary>
            ''' Clears PurchaseYTM. Assigning 0 through the setter would store a real zero instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseYTMNull()
                ' Stores DBNull in the PurchaseYTM cell through the tracked indexer.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = Global.System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the qInvType getter, with the same DBNull-only test as the other Is...Null
            ''' functions.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqInvTypeNull() As Boolean
                ' Uses the qInvType column object from the owning table.
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn)
            End Function
            
            ''' <summary>
            ''' Clears the qInvType cell to DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqInvTypeNull()
                ' Like every Set...Null here, this writes Convert.DBNull and so raises the normal
                ' column-change events.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        ''' <summary>
        ''' Declares no column accessors here. Its only work is to keep a reference to its typed
        ''' table once it is constructed.
        ''' </summary>
        Public Class sp_EodValMethod_MainRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Holds the owning table already cast to its typed class, so members can reach that
            ''' table's column objects without recasting Me.Table on each access.
            ''' </summary>
            Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
            
            ''' <summary>
            ''' Friend with a DataRowBuilder parameter: rows come from the table's own row creation
            ''' (NewRow or a fill), not from outside code calling New.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base constructor must run first because it binds the row to its table;
                ' Me.Table only has a value afterwards.
                MyBase.New(rb)
                ' The cast throws InvalidCastException if the builder belongs to any other table
                ' class, which ties this row class to sp_EodValMethod_MainDataTable.
                Me.tablesp_EodValMethod_Main = CType(Me.Table,sp_EodValMethod_MainDataTable)
            End Sub
            
        End Class
        
        Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' Creation follows the same rule as the other row type: only the table, through a
            ''' DataRowBuilder, constructs these rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                ' The base call attaches the row to its table before the typed cast reads
                ' Me.Table.
                MyBase.New(rb)
                ' Caches the owning table as its typed class. Every accessor below reads its
                ' DataColumn from this field.
                Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(Me.Table,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike the first row type, these getters have no Try. A DBNull cell makes CType
            ''' throw InvalidCastException directly, so code that catches only StrongTypingException
            ''' will not catch failures from this class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    ' If a NULL is possible, test Me.IsNull with the same column before reading,
                    ' because the String conversion of DBNull fails rather than returning Nothing.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn),String)
                End Get
                Set
                    ' Writes through the indexer, so column constraints and change events apply as
                    ' for any DataRow edit.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qTrnCode is read and written as a String, with the same unguarded read as
            ''' qEventTrxID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' A NULL cell throws InvalidCastException here.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qProductType uses the same unguarded String pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Remarks is read as a String. A NULL remark throws on read rather than yielding an
            ''' empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleID uses the same unguarded String access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleGroup is read and written as a String through its table column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qVoucherID uses the same pattern as the other String columns of this row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MasterBuyID is read and written as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returned as Short. CType follows VB conversion rules, so a cell value outside -32768
            ''' to 32767, such as 40000, would raise OverflowException rather than wrap around.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    ' A stored Int16 unboxes exactly. A DBNull cell throws InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn),Short)
                End Get
                Set
                    ' The setter accepts only a Short, so any value written here is already within
                    ' Short's range.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qFundCode is read as a String, without the IsNull helper and Try guard used by the
            ''' first row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCDSAcc uses the same unguarded String access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TradeDate is returned as Date. Being a value type, a NULL cell cannot be represented
            ''' and the read throws InvalidCastException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    ' Test Me.IsNull on TradeDateColumn first when the date may be absent.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ValueDate follows the same unguarded Date pattern as TradeDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ValueDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ValueDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ValueDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PayDate follows the same pattern. Any Date assigned is stored as a real value,
            ''' including Date.MinValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PayDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PayDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PayDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' MaturityDate here reads this table's own MaturityDate column, not the column of the
            ''' same name in the first row type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    ' Unlike the first row type's MaturityDate, a NULL cell here surfaces as
                    ' InvalidCastException instead of StrongTypingException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MaturityDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' AccDate is read and written as Date through this table's column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AccDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.AccDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.AccDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' RevDate uses the same Date access. A NULL cell throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property RevDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RevDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RevDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qAssetAccType is read as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qCPCode uses the same unguarded String access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCPCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCPCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCPCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TranPrice is returned as Double. A stored boxed Double comes back unchanged, and a
            ''' NULL cell throws rather than reading as 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TranPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TranPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' fTranRefPrice uses the same Double access as TranPrice.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property fTranRefPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.fTranRefPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.fTranRefPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WSPrice is read and written as Double.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSPrice() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSPriceColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSPriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WSYTM is a Double column with the same behaviour on NULL as the other Double
            ''' columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSYTM() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSYTMColumn),Double)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WSProfit is Decimal, so amounts keep exact base-10 digits. For example, 0.1 plus 0.2
            ''' is exactly 0.3, whereas Double arithmetic gives a nearby binary value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSProfit() As Decimal
                Get
                    ' CType to Decimal unboxes a stored Decimal. A DBNull cell throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSProfitColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSProfitColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' WSSettledValue uses the same Decimal access as WSProfit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property WSSettledValue() As Decimal
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSSettledValueColumn),Decimal)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.WSSettledValueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettCurrency is read and written as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettCurrency() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettCurrencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qBankAccNo uses the same unguarded String access.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBankAccNo() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qBankAccNoColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qBankAccNoColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PaymentEntity is read as a String through its table column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PaymentEntity() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PaymentEntityColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.PaymentEntityColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qStockCode is read as a String. A NULL cell throws on read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ContractNote uses the same String pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ContractNote() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ContractNoteColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ContractNoteColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ExchgRateSF is a Double read without a guard. Check Me.IsNull on ExchgRateSFColumn
            ''' first if the cell can be NULL.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ExchgRateSF() As Double
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ExchgRateSFColumn),Double)
                End Get
                Set
                    ' Like every setter in this class, this writes through the DataRow indexer, so
                    ' the row's state and change events update with it.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.ExchgRateSFColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
