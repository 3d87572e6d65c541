' Gives typed access to the fields of one row in the pLorvoVexPositionMstHstSelectMstNProdDetail
' table of the DsProGenBo DataSet, so callers read and write Short, Date, String, Double and
' Integer values instead of raw Object cells. Every property forwards to the DataRow indexer keyed
' by a DataColumn taken from the row's tablepLorvoVexPositionMstHstSelectMstNProdDetail field, so
' that field must already be set before any property is touched. Getters convert the stored Object
' with CType, while setters hand the value to the indexer, which handles conversion to the
' column's type, change events and row versions. The DEV_ and BND_ properties wrap their
' conversion in a Try that reports a failed cast as a StrongTypingException naming the column. The
' properties from iDelta through Sec_KeyInBy have no handler, so their conversion errors reach the
' caller unchanged.
Option Strict Off
Option Explicit On

Imports System.Data

Namespace RS_MatchingEngine
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pLorvoVexPositionMstHstSelectMstNProdDetailRow
            Inherits Global.System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors by default, so a
            ''' break inside a getter surfaces in the calling code. Each property here follows one
            ''' shape: the getter casts the cell for one column and the setter writes that same
            ''' column. Anyone adding a column by copying a block has to change the column reference
            ''' in both halves, or reads and writes will point at different fields.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property iDelta() As Short
                Get
                    ' The cell is fetched by DataColumn object rather than by name, which skips a
                    ' name lookup and keeps working if the caption text differs. CType turns the
                    ' boxed cell into Short; a boxed Int16 of 3 comes back as 3. There is no Try
                    ' here, so a DBNull cell ends in an InvalidCastException from the conversion
                    ' itself, not the StrongTypingException used further down.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iDeltaColumn),Short)
                End Get
                Set
                    ' The boxed Short goes to the DataRow indexer, which raises ColumnChanging and
                    ' ColumnChanged and, if BeginEdit is active, stores it as the proposed version
                    ' until EndEdit or CancelEdit. Nothing is validated here, so any range rule
                    ' for this field has to live in the table's event handlers or in the calling
                    ' code.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.iDeltaColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' KeyInDate and the later Sec_KeyInDate are bound to two different column objects, so
            ''' writing one leaves the other untouched.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' The cast yields a Date from the boxed cell; a DBNull cell cannot become a
                    ' Date and raises InvalidCastException straight to the caller, because nothing
                    ' catches it.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInDateColumn),Date)
                End Get
                Set
                    ' The Date is boxed and written to this row's KeyInDate cell only;
                    ' Sec_KeyInDate keeps whatever it held.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' A String getter with no handler: a stored "ABC" is returned as "ABC", but a
                    ' cast failure is reported as InvalidCastException. Callers that have to tell
                    ' an empty cell apart from other errors get no column name in that message,
                    ' unlike the DEV_ and BND_ getters.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInByColumn),String)
                End Get
                Set
                    ' The string goes into the cell as given; any length limit set on the column
                    ' is enforced by the DataRow indexer, not here.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Sec_qStockCode and the other Sec_ columns are separate from the unprefixed ones:
            ''' each Sec_ property reads and writes only its own Sec_ column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sec_qStockCode() As String
                Get
                    ' Reads the stock code cell with the same unwrapped cast as the other
                    ' properties in this first group.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qEqtLink, qBndLink, qCshLink and qDerLink are four parallel String columns that all
            ''' follow the same pattern. Each keeps its own column object, so filling one never
            ''' fills the others.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEqtLink() As String
                Get
                    ' A cast failure here surfaces as a bare InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qEqtLinkColumn),String)
                End Get
                Set
                    ' Writes only the qEqtLink cell; the three sibling link columns are
                    ' unaffected.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qEqtLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qBndLink() As String
                Get
                    ' Same unwrapped String cast as qEqtLink, against the qBndLink column.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBndLinkColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qBndLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCshLink() As String
                Get
                    ' Same unwrapped String cast, against the qCshLink column.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCshLinkColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCshLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qDerLink() As String
                Get
                    ' Same unwrapped String cast, against the qDerLink column.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qDerLinkColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qDerLinkColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ISINCode() As String
                Get
                    ' ISINCode is returned exactly as stored; the getter neither trims nor changes
                    ' case, so any comparison a caller makes against it depends on how the value
                    ' was written.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ISINCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ISINCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetClass() As String
                Get
                    ' Returns the asset class text with the unwrapped cast used throughout this
                    ' first group.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetClassColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetClassColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockName() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockNameColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockNameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Description() As String
                Get
                    ' Description is returned as stored, with the same error behaviour as the
                    ' other unwrapped String getters.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DescriptionColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DescriptionColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sec_qProductType() As String
                Get
                    ' Sec_qProductType is read from its own Sec_ column, separate from any
                    ' unprefixed product column.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' IssuedSize is the first Double in this row. CType turns a boxed Double such as
            ''' 2500000.0 back into 2500000.0 with no rounding, so any scaling or formatting is up
            ''' to the caller.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IssuedSize() As Double
                Get
                    ' This cast is not guarded, so a DBNull cell raises InvalidCastException from
                    ' the conversion.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IssuedSizeColumn),Double)
                End Get
                Set
                    ' The Double is boxed and the indexer converts it to the column's DataType
                    ' before storing; it does not have to match this property's type exactly.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IssuedSizeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qIssuerCode() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIssuerCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qIssuerCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qKLSESector and Sec_qIntSector are both Short columns read by unwrapping the boxed
            ''' cell; a stored Int16 of 12 returns 12.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qKLSESector() As Short
                Get
                    ' With no Try, a DBNull sector cell and any other cast failure reach the
                    ' caller in the same way.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qKLSESectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qKLSESectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sec_qIntSector() As Short
                Get
                    ' Reads the Sec_ sector column, which is distinct from qKLSESector even though
                    ' both are Short.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qIntSectorColumn),Short)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_qIntSectorColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qAssetAccType() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetAccTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qAssetAccTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCurrency() As String
                Get
                    ' StockCurrency and qCountryID are plain String cells, returned as stored,
                    ' with the same unwrapped cast.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCurrencyColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCurrencyColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCountryID() As String
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCountryIDColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.qCountryIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Inactive, ListedFlag and IslamicFlag are typed as Short, not Boolean, so callers
            ''' compare against numbers; a stored 1 reads back as 1, not True.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Inactive() As Short
                Get
                    ' Unwraps the boxed Short; the getter does not limit it to 0 or 1.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.InactiveColumn),Short)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.InactiveColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' StockCycle and LowCostMV are the only Integer properties in this row; the cast
            ''' unboxes a stored Int32 such as 30 to 30.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property StockCycle() As Integer
                Get
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCycleColumn),Integer)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.StockCycleColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property LowCostMV() As Integer
                Get
                    ' Same unguarded Integer cast as StockCycle.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LowCostMVColumn),Integer)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.LowCostMVColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ListedFlag() As Short
                Get
                    ' ListedFlag comes back as a raw Short for the caller to interpret.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ListedFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.ListedFlagColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property IslamicFlag() As Short
                Get
                    ' IslamicFlag follows the same raw-Short pattern as ListedFlag and Inactive.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IslamicFlagColumn),Short)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.IslamicFlagColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Sec_KeyInDate has its own column, separate from KeyInDate, so the two dates can
            ''' differ on the same row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sec_KeyInDate() As Date
                Get
                    ' An unguarded Date cast, like KeyInDate; an empty cell throws
                    ' InvalidCastException.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Sec_KeyInBy() As String
                Get
                    ' Last property without a handler; from DEV_qDerType on, every getter wraps
                    ' its cast.
                    Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.Sec_KeyInByColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' From here to the end of the class, each getter runs its CType inside a Try so that a
            ''' failed cast, such as one on a DBNull cell, is reported with the column and table
            ''' named. Setters stay unwrapped in both groups.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEV_qDerType() As String
                Get
                    ' Only InvalidCastException is caught below; any other exception from the
                    ' indexer or the conversion passes through unchanged.
                    Try 
                        ' On a filled cell, the Try costs nothing extra and the string is returned
                        ' just as the unguarded getters return theirs.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The original InvalidCastException is passed as the inner exception, so
                        ' its message and stack stay reachable through InnerException. The two
                        ' literals are split only for line length and join into the full table
                        ' name.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_qDerType' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                                "Detail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter has no Try; an error from the indexer, such as a value it cannot
                    ' convert to the column type, goes to the caller as the indexer raised it.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_qDerTypeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEV_CPCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' The literal is split only for line length. The joined text reads
                        ' pLorvoVexPositionMstHstSelectMstNProdDetail, and the quoted column name
                        ' must match the column this property reads if the message is to point at
                        ' the right field.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_CPCode' in table 'pLorvoVexPositionMstHstSelectMstNProdDe"& _ 
                                "tail' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes DEV_CPCode through the indexer with no wrapping, matching the other
                    ' setters.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_CPCodeColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEV_Exchange() As String
                Get
                    Try 
                        ' Returns DEV_Exchange as a String, or converts a cast failure into a
                        ' StrongTypingException that names DEV_Exchange.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_Exchange' in table 'pLorvoVexPositionMstHstSelectMstNProd"& _ 
                                "Detail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_ExchangeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DEV_MaturityDate and BND_MaturityDate are separate Date columns, each with its own
            ''' guarded getter, so one may be filled while the other is empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEV_MaturityDate() As Date
                Get
                    Try 
                        ' A DBNull cell cannot become a Date, so the catch below turns the failure
                        ' into a StrongTypingException instead of returning a default date.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        ' The split falls inside the table name ("...MstNPr" and "odDetail"), but
                        ' the joined message names the same table as every other handler.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_MaturityDate' in table 'pLorvoVexPositionMstHstSelectMstNPr"& _ 
                                "odDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_MaturityDateColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEV_DerTypeDescription() As String
                Get
                    Try 
                        ' Reads the derivative type description; a failed cast is reported with
                        ' DEV_DerTypeDescription named.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'DEV_DerTypeDescription' in table 'pLorvoVexPositionMstHstSele"& _ 
                                "ctMstNProdDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.DEV_DerTypeDescriptionColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_qRank is a guarded Double. A stored 2.0 returns 2.0, and an empty cell raises
            ''' StrongTypingException rather than returning 0.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_qRank() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_qRank' in table 'pLorvoVexPositionMstHstSelectMstNProdDeta"& _ 
                                "il' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_qRankColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_SingleIssue is kept as a String, so the getter does no conversion to a flag.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_SingleIssue() As String
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_SingleIssue' in table 'pLorvoVexPositionMstHstSelectMstNPro"& _ 
                                "dDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SingleIssueColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_Frequency is a guarded Short, returned as stored; the getter does not check its
            ''' range.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_Frequency() As Short
                Get
                    Try 
                        ' Unwraps a stored Int16 such as 2 to 2. Only InvalidCastException is
                        ' turned into StrongTypingException; if the cell held a type too wide for
                        ' Short, an OverflowException would escape uncaught.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Frequency' in table 'pLorvoVexPositionMstHstSelectMstNPro"& _ 
                                "dDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_FrequencyColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_Coupon is returned as stored, with no rounding or percentage scaling done here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_Coupon() As Double
                Get
                    Try 
                        ' A filled cell returns its Double directly; an empty one gives the
                        ' StrongTypingException below.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Coupon' in table 'pLorvoVexPositionMstHstSelectMstNProdDe"& _ 
                                "tail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_CouponColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_MaturityDate() As Date
                Get
                    Try 
                        ' Guarded Date read for the bond maturity column, independent of
                        ' DEV_MaturityDate.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_MaturityDate' in table 'pLorvoVexPositionMstHstSelectMstNP"& _ 
                                "rodDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_ExcelBasis and BND_HolBasis are two guarded Short columns; the getters return
            ''' the stored numbers without reading them as any particular convention.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_ExcelBasis() As Short
                Get
                    Try 
                        ' As with BND_Frequency, only InvalidCastException is wrapped, so an
                        ' overflow from the Short conversion is not caught.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_ExcelBasis' in table 'pLorvoVexPositionMstHstSelectMstNPr"& _ 
                                "odDetail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_ExcelBasisColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_HolBasis() As Short
                Get
                    Try 
                        ' Returns BND_HolBasis, or throws StrongTypingException naming that column
                        ' when the cast fails.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_HolBasis' in table 'pLorvoVexPositionMstHstSelectMstNProdD"& _ 
                                "etail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_HolBasisColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_Spread is a guarded Double, returned without scaling.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_Spread() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_Spread' in table 'pLorvoVexPositionMstHstSelectMstNProdDet"& _ 
                                "ail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_SpreadColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_LCDAdj and BND_NCDAdj are separate guarded Short columns, each bound to its own
            ''' column object, so writing one does not change the other.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_LCDAdj() As Short
                Get
                    Try 
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_LCDAdj' in table 'pLorvoVexPositionMstHstSelectMstNProdDe"& _ 
                                "tail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDAdjColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_NCDAdj() As Short
                Get
                    Try 
                        ' Same guarded Short read as BND_LCDAdj, against the BND_NCDAdj column.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn),Short)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_NCDAdj' in table 'pLorvoVexPositionMstHstSelectMstNProdDe"& _ 
                                "tail' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_NCDAdjColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BND_LCD is the last guarded Date property in this row; the error message for an
            ''' empty cell names BND_LCD.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property BND_LCD() As Date
                Get
                    Try 
                        ' Returns the stored Date unchanged; the getter does no date arithmetic
                        ' using BND_LCDAdj or any other column.
                        Return CType(Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'BND_LCD' in table 'pLorvoVexPositionMstHstSelectMstNProdDetai"& _ 
                                "l' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writes BND_LCD through the indexer with no handler, like every setter in
                    ' this class.
                    Me(Me.tablepLorvoVexPositionMstHstSelectMstNProdDetail.BND_LCDColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
