' Gives typed, column-by-column access to rows of two result tables in the DsProGenBo DataSet,
' with every read and write going through the DataRow indexer and a DataColumn taken from the
' row's owning typed table. For the first row type, the code pairs a null test with a null setter
' for each column. The setter writes DBNull, and the matching test then returns True until a real
' value is stored. The second row type caches its table when it is built and exposes typed
' properties that cast the stored object, turning a failed cast of DBNull into a
' StrongTypingException. It also offers a null test, and callers should run that test before
' reading a property, because reading a DBNull column throws.
Option Strict Off
Option Explicit On


Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes DBNull into the column through the row indexer, so the usual DataRow rules apply.
        ''' It throws NoNullAllowedException when the column's AllowDBNull is False and
        ''' ReadOnlyException for a read-only column. On an unchanged row that is attached to a
        ''' table, it moves RowState to Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            ' Convert.DBNull is the same object as DBNull.Value, which is what IsNull checks for.
            ' The column is passed as a DataColumn object taken from the owning table rather than
            ' by name, so no name lookup happens on each call.
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each null test in this class reads the row's default version, which is the proposed
        ''' value during BeginEdit. A null written by the matching setter inside an edit is
        ''' therefore already seen here before EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockNameNull() As Boolean
            ' Only DBNull counts as null. A StockName holding an empty string makes this return
            ' False, so a caller that wants to treat blank and missing alike has to test for both.
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsStockNameNull returns True. Calling RejectChanges on the row
        ''' afterwards restores the previous value, while AcceptChanges makes the null the new
        ''' original value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockNameNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Uses the same DBNull test as the others, bound to Expr2Column. Like every null test
        ''' here, it only reports whether a value is present and never converts the stored object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpr2Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored zero or empty value counts as present, not null. For example, a value of 0 in
        ''' this column makes the test return False, because IsNull checks only for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIssuedSizeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn)
        End Function
        
        ''' <summary>
        ''' On a row that has not been added to a table, writing DBNull only changes the row's own
        ''' value, and RowState stays Detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIssuedSizeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IssuedSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqIssuerCodeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqIssuerCodeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qIssuerCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each test and setter in this class acts only on the one column it names. Nulling one
        ''' column leaves every other column of the row untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqKLSESectorNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqKLSESectorNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qKLSESectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExpr3Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.Expr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetAccTypeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetAccTypeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qAssetAccTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null tests read no typed value and raise no cast error. That makes them the guard to use
        ''' before converting this column's value anywhere else.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCurrencyNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCurrencyNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' If a value is stored after this setter runs, whether through a typed property or the
        ''' indexer, IsqCountryIDNull returns False again. The pair keeps no null flag of its own;
        ''' the stored DBNull is the only state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCountryIDNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCountryIDNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCountryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull is distinct from a False or zero value. A row whose Inactive column is null gives
        ''' True here, while a row storing False gives False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInactiveNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInactiveNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.InactiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStockCycleNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStockCycleNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StockCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLowCostMVNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLowCostMVNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LowCostMVColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ListedFlag and IslamicFlag follow the same pair pattern. A null flag and an explicit
        ''' false-like value can be told apart only through these tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsListedFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetListedFlagNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ListedFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIslamicFlagNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIslamicFlagNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.IslamicFlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks for DBNull in SecKeyInDateColumn. A column holding a real date, even the earliest
        ''' date the type allows, still reports False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecKeyInDateNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecKeyInDateNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecKeyInByNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecKeyInByNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.SecKeyInByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The qCshLink1, qCPCode and qCshType pairs follow the same pattern. Values are tested
        ''' exactly as stored, with no trimming or case change before the DBNull check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCshLink1Null() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLink1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCshLink1Null()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshLink1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCPCodeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCPCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCPCodeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCPCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqCshTypeNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqCshTypeNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qCshTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsForeignBnkNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ForeignBnkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetForeignBnkNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ForeignBnkColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Basis pair, like the others, looks up its column through the cached table reference.
        ''' It depends on the row belonging to the typed table that reference points to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBasisNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BasisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBasisNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BasisColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A null test never reads or converts the stored value, so it cannot raise a cast error
        ''' the way a typed getter can.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCshMstAccruedValuationNull() As Boolean
            Return Me.IsNull(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CshMstAccruedValuationColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull raises the table's ColumnChanging and ColumnChanged events for this
        ''' column. Handlers attached to the table see the null as an ordinary value change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCshMstAccruedValuationNull()
            Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CshMstAccruedValuationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetBloombergIntegrationPositionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Holds a typed reference to the owning table, set in the constructor. Every accessor
        ''' below reads it to fetch its DataColumn.
        ''' </summary>
        Private tablesp_GetBloombergIntegrationPosition As sp_GetBloombergIntegrationPositionDataTable
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly can build a row, normally through the
        ''' table's NewRow path. That path supplies the DataRowBuilder that ties the row to its
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor has to run first because it sets Me.Table, which the next line
            ' reads.
            MyBase.New(rb)
            ' CType to the typed table throws InvalidCastException if the builder belongs to a
            ' table of another type. A row of this class can therefore only be created for a
            ' sp_GetBloombergIntegrationPositionDataTable.
            Me.tablesp_GetBloombergIntegrationPosition = CType(Me.Table,sp_GetBloombergIntegrationPositionDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter returns the column value as a String. The setter stores the given value
        ''' through the indexer, so the column's conversion, MaxLength and AllowDBNull rules apply
        ''' on write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Portfolio_Name() As String
            Get
                ' Worked case: if the column holds DBNull, CType(DBNull, String) raises
                ' InvalidCastException. That exception is caught and rethrown as
                ' StrongTypingException, with the original kept as the inner exception. A row
                ' holding "Fund A" simply returns "Fund A".
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split only across source lines; at run time the text
                    ' names the column and table in one piece.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Portfolio Name' in table 'sp_GetBloombergIntegrationPositio"& _ 
                            "n' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing a value on an attached, unchanged row changes its RowState to Modified
                ' and raises the table's column-change events.
                Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ISIN() As String
            Get
                ' Only InvalidCastException is translated. Other errors from the indexer reach the
                ' caller unchanged, such as DeletedRowInaccessibleException when the row has been
                ' deleted.
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISIN' in table 'sp_GetBloombergIntegrationPosition' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Security and Security_Name are separate columns, each read on its own, so a null in one
        ''' says nothing about the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Security() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security' in table 'sp_GetBloombergIntegrationPosition' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sedol and Cusip use the same read pattern. The value comes back exactly as stored, with
        ''' no format check beyond the column's own constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sedol() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sedol' in table 'sp_GetBloombergIntegrationPosition' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cusip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cusip' in table 'sp_GetBloombergIntegrationPosition' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Security_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Security Name' in table 'sp_GetBloombergIntegrationPosition'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Position is read as Decimal, so a stored 1250.50 comes back unchanged as 1250.50 with no
        ''' rounding. DBNull again surfaces as StrongTypingException rather than zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Position() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'sp_GetBloombergIntegrationPosition' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Weight is exposed as String, while Position and Cost_Price are Decimal and Market_Price
        ''' is Double. Any arithmetic using Weight needs an explicit conversion first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'sp_GetBloombergIntegrationPosition' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Market_Price is Double while Cost_Price is Decimal. In Visual Basic an expression such
        ''' as Market_Price - Cost_Price is evaluated as Double, so Decimal precision is not kept in
        ''' the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Market_Price() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Market Price' in table 'sp_GetBloombergIntegrationPosition' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cost_Price() As Decimal
            Get
                ' As with every property here, a DBNull Cost_Price throws instead of returning
                ' zero. A caller that wants zero for missing values must test for null first.
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost Price' in table 'sp_GetBloombergIntegrationPosition' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so assigning Nothing through this setter stores the default date
        ''' rather than DBNull. A missing date has to be written as DBNull through the row indexer
        ''' instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property As_of_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'As of Date' in table 'sp_GetBloombergIntegrationPosition' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' New_Classification and Portfolio_Name_2 repeat the String pattern. Each one holds its
        ''' own column, so setting one does not touch Portfolio_Name or any other column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property New_Classification() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'New Classification' in table 'sp_GetBloombergIntegrationPos"& _ 
                            "ition' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Portfolio_Name_2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Portfolio Name 2' in table 'sp_GetBloombergIntegrationPositi"& _ 
                            "on' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True only when Portfolio_Name holds DBNull, and for such a row reading
        ''' Portfolio_Name would throw StrongTypingException. A row holding an empty string gives
        ''' False here, and its getter returns the empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPortfolio_NameNull() As Boolean
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_NameColumn)
        End Function
        
    End Class
    
End Class
End Namespace
