' Defines strongly typed row classes nested in the DsProGenBo dataset, each wrapping a DataRow so
' callers read and write named columns instead of indexing by column name or position. Each row
' class keeps a typed reference to its owning table, taken in the constructor from the row's Table
' property, and every accessor shown reaches its DataColumn object through that reference. Null
' handling follows one pattern: an IsXNull function reports whether a cell holds DBNull, a
' SetXNull sub stores DBNull, and typed getters either wrap a failed cast in StrongTypingException
' or let the InvalidCastException escape. Callers should test IsXNull before reading a typed
' property whose column may be empty. Option Strict Off permits implicit narrowing and late
' binding anywhere in this file, though the accessors convert explicitly with CType.
Option Strict Off
Option Explicit On

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetBloombergIntegrationPositionRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears the Portfolio_Name cell. After this call, IsPortfolio_NameNull on the same row
        ''' returns True until a value is written again. DebuggerNonUserCode on this and every
        ''' member below makes the debugger step over these thin wrappers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPortfolio_NameNull()
            ' Writing through the row indexer rather than a raw store raises the table's
            ' ColumnChanging and ColumnChanged events and moves an Unchanged row to Modified. It
            ' also applies the column's AllowDBNull rule, so a column that forbids nulls rejects
            ' this assignment.
            Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether ISIN holds DBNull. Test this before any typed read of the column,
        ''' because an empty cell cannot be converted to a value type or a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsISINNull() As Boolean
            ' IsNull takes the cached DataColumn object, so no name lookup happens per call. It
            ' checks the row's default version: the proposed value while the row is inside
            ' BeginEdit, otherwise the current value. An ISIN just cleared by SetISINNull
            ' therefore already reads as null before AcceptChanges.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ISIN only. The other identifier columns (Sedol, Cusip, Security) keep
        ''' their values, because each column has its own independent Is/Set pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetISINNull()
            ' Convert.DBNull is the single shared DBNull.Value instance, so code that later tests
            ' the cell with "Is DBNull.Value" matches what is stored here.
            Me(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the Security cell is DBNull. For example, the flow is: call SetSecurityNull,
        ''' then IsSecurityNull returns True; assign any value through the row indexer, and it
        ''' returns False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurityNull() As Boolean
            ' Delegates to DataRow.IsNull with the column object held by the cached table
            ' reference, the same reference every other accessor in this row uses.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn)
        End Function
        
        ''' <summary>
        ''' Empties the Security cell without touching Security_Name, which is a separate column
        ''' with its own pair of methods further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurityNull()
            ' The assignment fires the table's column-change events before the value is committed,
            ' so any handler attached to the table sees this null being written.
            Me(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Sedol is empty. A row can hold DBNull here while ISIN or Cusip are
        ''' filled, and each is tested separately.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSedolNull() As Boolean
            ' A row that has been deleted has no default version to inspect, so this check raises
            ' DeletedRowInaccessibleException instead of returning a Boolean.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn)
        End Function
        
        ''' <summary>
        ''' Sets Sedol to DBNull. Calling it twice is harmless: the second write stores the same
        ''' DBNull again, although change events still fire.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSedolNull()
            ' The write goes through the indexer, so the row's change tracking records the
            ' previous Sedol as the original version until AcceptChanges or RejectChanges runs.
            Me(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Cusip holds DBNull, using the same default-version rule as the other
        ''' Is...Null checks in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCusipNull() As Boolean
            ' The lookup uses a DataColumn object rather than a column name string, so a renamed
            ' database column only affects the table's column definitions.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn)
        End Function
        
        ''' <summary>
        ''' Clears Cusip only. The other security identifiers on the row are unaffected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCusipNull()
            ' RejectChanges on the row restores the Cusip value that was present before this
            ' DBNull was written, provided changes have not been accepted in between.
            Me(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Security_Name is empty. This is independent of IsSecurityNull, so both
        ''' must be checked when both columns are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSecurity_NameNull() As Boolean
            ' Same IsNull delegation as the other checks, resolved through Security_NameColumn.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to Security_Name and leaves Security as it is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSecurity_NameNull()
            ' Inside a BeginEdit block, this value stays proposed until EndEdit.
            ' IsSecurity_NameNull already returns True during that time, because it reads the
            ' proposed version.
            Me(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Position is empty. Test this before doing arithmetic with the cell,
        ''' since DBNull cannot take part in numeric conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPositionNull() As Boolean
            ' Resolved through PositionColumn on the cached table reference.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn)
        End Function
        
        ''' <summary>
        ''' Clears Position. The cell becomes DBNull, not zero, so sums over rows must skip it
        ''' explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPositionNull()
            ' Goes through the indexer like every other setter here, so column-change handlers and
            ' constraint checks run on this write.
            Me(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Weight holds DBNull rather than a stored number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeightNull() As Boolean
            ' Resolved through WeightColumn. The result reflects the proposed value during an
            ' edit.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn)
        End Function
        
        ''' <summary>
        ''' Clears Weight and leaves Position, Market_Price and Cost_Price unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeightNull()
            ' The stored DBNull is distinct from any numeric value, including zero, so a cleared
            ' Weight and a zero Weight report differently from IsWeightNull.
            Me(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Market_Price is empty. It is checked separately from Cost_Price.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarket_PriceNull() As Boolean
            ' Resolved through Market_PriceColumn.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears Market_Price only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarket_PriceNull()
            ' Change tracking keeps the prior Market_Price as the original version, so
            ' RejectChanges can bring it back.
            Me(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Cost_Price holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCost_PriceNull() As Boolean
            ' Resolved through Cost_PriceColumn on the cached table reference.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn)
        End Function
        
        ''' <summary>
        ''' Clears Cost_Price. Market_Price on the same row is untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCost_PriceNull()
            ' The assignment marks an Unchanged row as Modified, just like a non-null write would.
            Me(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether As_of_Date is empty. Check this before converting the cell to Date,
        ''' because DBNull has no Date equivalent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAs_of_DateNull() As Boolean
            ' Resolved through As_of_DateColumn.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn)
        End Function
        
        ''' <summary>
        ''' Clears As_of_Date by storing DBNull rather than a default Date value, so the difference
        ''' between "no date" and any real date is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAs_of_DateNull()
            ' Goes through the indexer, so column-change events fire for this column.
            Me(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether New_Classification holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNew_ClassificationNull() As Boolean
            ' Resolved through New_ClassificationColumn.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn)
        End Function
        
        ''' <summary>
        ''' Clears New_Classification only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNew_ClassificationNull()
            ' Column-change events and the AllowDBNull rule apply here, as for every other setter
            ' in this row.
            Me(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Portfolio_Name_2 is empty. This is a separate column from
        ''' Portfolio_Name, so IsPortfolio_Name_2Null and IsPortfolio_NameNull can disagree on the
        ''' same row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPortfolio_Name_2Null() As Boolean
            ' Resolved through Portfolio_Name_2Column.
            Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column)
        End Function
        
        ''' <summary>
        ''' Clears Portfolio_Name_2 while leaving Portfolio_Name as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPortfolio_Name_2Null()
            ' This is the last null setter in this row, and it writes through the indexer like the
            ' others.
            Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_GetMstDistinctByFundStockMasterIDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, assigned once in the constructor. Every property
        ''' and null helper in this row reads its DataColumn objects from this field.
        ''' </summary>
        Private tablesp_GetMstDistinctByFundStockMasterID As sp_GetMstDistinctByFundStockMasterIDDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly cannot construct the row
        ''' directly and must obtain rows from the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first. It attaches the row to its table, and only
            ' after that does Me.Table return the table that the next line casts.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the builder belongs to a table of another type,
            ' so a row of this class cannot be attached to a mismatched table.
            Me.tablesp_GetMstDistinctByFundStockMasterID = CType(Me.Table,sp_GetMstDistinctByFundStockMasterIDDataTable)
        End Sub
        
        ''' <summary>
        ''' Typed String access to qFundCode. Reading an empty cell throws rather than returning
        ''' Nothing, so test IsqFundCodeNull first when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' The Try catches only InvalidCastException. Other errors from the indexer pass
                ' through unwrapped, for example DeletedRowInaccessibleException when the row has
                ' been deleted.
                Try 
                    ' When Option Strict is Off, converting an Object to String goes through the
                    ' runtime conversion helpers. These throw InvalidCastException for DBNull, and
                    ' that exception is what the Catch below relies on.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException is reported with this DBNull message, and the
                    ' original exception is kept as the inner exception. The & _ only splits the
                    ' literal across lines; the message is a single string.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GetMstDistinctByFundStockMasterID' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Writes through the indexer, so change events fire. To clear the cell, call
                ' SetqFundCodeNull instead.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to qStockCode, which follows the same read-throws-on-DBNull rule as
        ''' qFundCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    ' A stored string is returned as is. A DBNull cell fails the conversion and is
                    ' caught below.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names are embedded in the message so that the failing
                    ' cell can be identified from the exception alone.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_GetMstDistinctByFundStockMasterID' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the new stock code. The row's original version keeps the previous value
                ' until AcceptChanges runs.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to qMasterID, which is a String even though its name suggests an
        ''' identifier.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    ' Reads the current cell through qMasterIDColumn. DBNull fails here.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names qMasterID, and the conversion failure is kept as the inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'sp_GetMstDistinctByFundStockMasterID' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the new qMasterID through the indexer.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to ParcelID. An empty cell throws StrongTypingException instead of
        ''' returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    ' Conversion of the ParcelID cell to String. It fails only when the cell is
                    ' not convertible, which in practice means DBNull.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'sp_GetMstDistinctByFundStockMasterID' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                ' Writes ParcelID. Column-change events fire for this write.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type and cannot hold DBNull, so an empty MaturityDate cannot come back
        ''' as a default date. Check IsMaturityDateNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    ' For example, if the cell holds DBNull, CType to Date throws
                    ' InvalidCastException, and the caller receives StrongTypingException instead
                    ' of a Date.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'sp_GetMstDistinctByFundStockMasterID"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is boxed and stored. Assigning a Date never makes the cell null; only
                ' SetMaturityDateNull does.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull PurchaseYTM does not read as 0.0. The getter throws, so callers that treat a
        ''' missing yield as zero must check IsPurchaseYTMNull and substitute the zero themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseYTM() As Double
            Get
                Try 
                    ' Conversion of the cell to Double. The Catch turns a DBNull failure into
                    ' StrongTypingException.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_GetMstDistinctByFundStockMasterID"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Double. NaN or infinity would be stored as ordinary values, because
                ' no range check happens here.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String access to qInvType, with the same DBNull behaviour as the other string
        ''' properties in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qInvType() As String
            Get
                Try 
                    ' Reads qInvType through the cached column.
                    Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qInvType' in table 'sp_GetMstDistinctByFundStockMasterID' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                ' Writes qInvType through the indexer.
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when qFundCode is DBNull. This is the guard to use before reading the
        ''' qFundCode property, which throws on an empty cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqFundCodeNull() As Boolean
            ' Checks the default version, so a value cleared inside an edit already reports as
            ' null.
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qFundCode. After this call, reading the qFundCode property throws
        ''' StrongTypingException until a value is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqFundCodeNull()
            ' Stores the shared DBNull instance through the indexer, which fires change events.
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the qStockCode getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqStockCodeNull() As Boolean
            ' Resolved through qStockCodeColumn.
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qStockCode, so the next typed read of that property throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqStockCodeNull()
            ' Written through the indexer like every other setter in this row.
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the qMasterID getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqMasterIDNull() As Boolean
            ' Resolved through qMasterIDColumn.
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears qMasterID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqMasterIDNull()
            ' Writes DBNull to qMasterID through the indexer.
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the ParcelID getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsParcelIDNull() As Boolean
            ' Resolved through ParcelIDColumn.
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears ParcelID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetParcelIDNull()
            ' Writes DBNull to ParcelID through the indexer.
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for MaturityDate. Because the getter cannot return a null Date, this check is the
        ''' only way to detect a missing maturity date without catching an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMaturityDateNull() As Boolean
            ' Resolved through MaturityDateColumn.
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears MaturityDate, so later reads of the Date property throw until a date is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMaturityDateNull()
            ' Writes DBNull to MaturityDate through the indexer.
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for PurchaseYTM, which lets callers distinguish a missing yield from a stored
        ''' zero.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseYTMNull() As Boolean
            ' Resolved through PurchaseYTMColumn.
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn)
        End Function
        
        ''' <summary>
        ''' Clears PurchaseYTM.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseYTMNull()
            ' Writes DBNull to PurchaseYTM through the indexer.
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for qInvType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqInvTypeNull() As Boolean
            ' Resolved through qInvTypeColumn.
            Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears qInvType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqInvTypeNull()
            ' Writes DBNull to qInvType through the indexer. This is the last member of this row
            ' class.
            Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class sp_EodValMethod_MainRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set in the constructor. This class declares no
        ''' column accessors, so callers reach its cells through the untyped DataRow indexer.
        ''' </summary>
        Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
        
        ''' <summary>
        ''' Friend constructor, following the same row-builder pattern as the other row classes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row to its table before the cast on the next line reads Me.Table.
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the owning table is not of the matching
            ' typed table class.
            Me.tablesp_EodValMethod_Main = CType(Me.Table,sp_EodValMethod_MainDataTable)
        End Sub
        
    End Class
    
    Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor. It caches the owning table so the long column accessors below can
        ''' reach their DataColumn objects directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Runs the base constructor first so that Me.Table is set before it is cast.
            MyBase.New(rb)
            ' The cached table field is assigned here, and every property in this row reads its
            ' DataColumn objects from it.
            Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(Me.Table,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the getters in the previous row class, these getters do not catch the cast
        ''' failure. Reading an empty cell throws a plain InvalidCastException, so handlers written
        ''' for StrongTypingException will not catch it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                ' Converts the qEventTrxID cell to String. DBNull fails here.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn),String)
            End Get
            Set
                ' Stores qEventTrxID through the indexer, so column-change events fire.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to qTrnCode, with no StrongTypingException wrapping.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTrnCode() As String
            Get
                ' Converts the qTrnCode cell to String.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn),String)
            End Get
            Set
                ' Writes qTrnCode through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to qProductType.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                ' Converts the qProductType cell to String.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn),String)
            End Get
            Set
                ' Writes qProductType through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to Remarks. An empty Remarks cell throws rather than reading as an empty
        ''' string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Remarks() As String
            Get
                ' Converts the Remarks cell to String. DBNull fails here.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn),String)
            End Get
            Set
                ' Writes Remarks through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to SettleID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleID() As String
            Get
                ' Converts the SettleID cell to String.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn),String)
            End Get
            Set
                ' Writes SettleID through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to SettleGroup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleGroup() As String
            Get
                ' Converts the SettleGroup cell to String.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn),String)
            End Get
            Set
                ' Writes SettleGroup through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to qVoucherID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qVoucherID() As String
            Get
                ' Converts the qVoucherID cell to String.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn),String)
            End Get
            Set
                ' Writes qVoucherID through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to MasterBuyID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterBuyID() As String
            Get
                ' Converts the MasterBuyID cell to String.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn),String)
            End Get
            Set
                ' Writes MasterBuyID through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' qTranMethod is a Short. Short is a value type, so a DBNull cell cannot be returned, and
        ''' the getter throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qTranMethod() As Short
            Get
                ' Conversion of the cell to Short. A stored Short comes back unchanged.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn),Short)
            End Get
            Set
                ' The Short is boxed and stored. The column's own data type decides how it is
                ' kept.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to qFundCode in this row. It has the same name as the property in
        ''' sp_GetMstDistinctByFundStockMasterIDRow but is read from this table's own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Converts the qFundCode cell to String, without wrapping a failure.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn),String)
            End Get
            Set
                ' Writes qFundCode through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed access to qCDSAcc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCDSAcc() As String
            Get
                ' Converts the qCDSAcc cell to String.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn),String)
            End Get
            Set
                ' Writes qCDSAcc through the indexer.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TradeDate is a Date, so an empty cell makes the getter throw InvalidCastException
        ''' instead of returning a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TradeDate() As Date
            Get
                ' Conversion of the TradeDate cell to Date.
                Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn),Date)
            End Get
            Set
                ' Boxes and stores the Date through the indexer, which fires change events for
                ' TradeDate.
                Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
