' Typed row accessors for a dataset that holds several stored-procedure result tables. Each row
' class reads and writes its cells through column objects held by its owning typed table, so every
' access goes through that cached table reference. The integration position row here offers only
' null checks and null setters. The master-ID row pairs typed properties with null helpers, the
' valuation-method row only caches its table, and the transaction row exposes typed properties.
' Callers should test a column before reading it through a typed property, because converting a
' DBNull cell to String, Date, Double or Short throws.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_MelbeVel
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_GetBloombergIntegrationPositionRow
            Inherits DataRow
            
            ''' <summary>
            ''' Writes Convert.DBNull, the value DataRow.IsNull tests for, so a later null check on
            ''' this column returns True. For a row already in its table this is an ordinary
            ''' assignment, so it marks the row Modified until AcceptChanges runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPortfolio_NameNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_NameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Locates the cell through the cached table's ISINColumn object rather than a column
            ''' name string, so no name lookup happens per call. A renamed column then fails at
            ''' compile time instead of at run time.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsISINNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn)
            End Function
            
            ''' <summary>
            ''' Clears the identifier to DBNull. After this, IsISINNull returns True for the row
            ''' until a new value is assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetISINNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when the cell holds DBNull. A freshly added row is in that state
            ''' for every column whose DefaultValue was left unset.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSecurityNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn)
            End Function
            
            ''' <summary>
            ''' Setting DBNull here leaves the ISIN, Sedol and Cusip cells unchanged, because each
            ''' Set...Null method touches exactly one column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurityNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The Sedol and Cusip pairs follow the same pattern as ISIN. Each identifier column
            ''' can be tested and cleared on its own, so a row may carry any combination of the
            ''' three.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSedolNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSedolNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports whether the Cusip cell is DBNull. The answer is independent of the other
            ''' identifier columns on the same row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCusipNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCusipNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the security name column separately from the Security column above. The two
            ''' can differ in nullness on the same row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSecurity_NameNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurity_NameNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Test this before converting the cell to a number. Converting DBNull to a numeric
            ''' type with CType raises InvalidCastException rather than yielding zero.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPositionNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull, which is distinct from a stored zero. After this call IsPositionNull
            ''' returns True, whereas after writing 0 it would return False.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPositionNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Like the Position check, this separates an absent weight from a weight of zero,
            ''' which a plain numeric read cannot do.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsWeightNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetWeightNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks the market price cell. Pair it with the Cost_Price check when both prices are
            ''' needed, since either can be DBNull independently.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarket_PriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarket_PriceNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks the cost price cell for DBNull. A True result means no value is stored, not
            ''' that the price is zero.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCost_PriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCost_PriceNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Check before converting the cell to Date. A DBNull cell cannot become a Date, and it
            ''' is not the same as Date.MinValue.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAs_of_DateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn)
            End Function
            
            ''' <summary>
            ''' Clears the as-of date to DBNull instead of storing a sentinel date, so
            ''' IsAs_of_DateNull stays the one reliable test for an absent date.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAs_of_DateNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Reports DBNull for the classification column only. No other column on the row is
            ''' consulted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNew_ClassificationNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNew_ClassificationNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the second portfolio-name column, which is separate from Portfolio_Name.
            ''' Clearing one with its Set...Null method leaves the other untouched.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPortfolio_Name_2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPortfolio_Name_2Null()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetMstDistinctByFundStockMasterIDRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed reference to the owning table, captured once in the constructor. Every
            ''' property below reads its column object from here, so it must be set before any
            ''' accessor runs.
            ''' </summary>
            Private tablesp_GetMstDistinctByFundStockMasterID As sp_GetMstDistinctByFundStockMasterIDDataTable
            
            ''' <summary>
            ''' Callers do not create rows with this constructor; the DataTable row-creation path
            ''' supplies the DataRowBuilder. The base constructor attaches the row to its table,
            ''' which is why Me.Table is usable on the next line.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast succeeds only when the row's table is this typed table. A row built for
                ' any other table type throws InvalidCastException here.
                Me.tablesp_GetMstDistinctByFundStockMasterID = CType(Me.Table,sp_GetMstDistinctByFundStockMasterIDDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads the cell and converts it to String. A DBNull cell makes the conversion throw
            ''' InvalidCastException, which the Catch turns into a StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        ' Rethrows as StrongTypingException with the cast exception kept as the
                        ' inner exception, so the message names both the column and the table that
                        ' held the failing value.
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qFundCode' in table 'sp_GetMstDistinctByFundStockMasterID' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter does no null handling of its own. To store a database null, call
                    ' SetqFundCodeNull rather than assigning a value.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read pattern as qFundCode. Call IsqStockCodeNull first, or be ready to catch
            ''' StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qStockCode' in table 'sp_GetMstDistinctByFundStockMasterID' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for the master ID cell. Reading a DBNull cell throws
            ''' StrongTypingException rather than returning Nothing.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qMasterID' in table 'sp_GetMstDistinctByFundStockMasterID' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads ParcelID as a String. Guard the read with IsParcelIDNull, because a DBNull
            ''' cell throws instead of returning an empty value.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'ParcelID' in table 'sp_GetMstDistinctByFundStockMasterID' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Converts the cell to Date. Date is a value type with no Nothing state to return, so
            ''' a missing value shows up only as a StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'MaturityDate' in table 'sp_GetMstDistinctByFundStockMasterID'"& _ 
                                " is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Stores the Date boxed as an object. Assigning a default Date stores that
                    ' date value (January 1 of year 1), not DBNull, so IsMaturityDateNull stays
                    ' False.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Converts the cell to Double. A row loaded with no yield must be detected with
            ''' IsPurchaseYTMNull rather than by comparing the result with 0, because the getter
            ''' throws on DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn),Double)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_GetMstDistinctByFundStockMasterID' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing 0 stores zero, which IsPurchaseYTMNull reports as not null. Only
                    ' SetPurchaseYTMNull produces DBNull.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for the investment type cell. It uses the same
            ''' DBNull-to-StrongTypingException path as the other properties of this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("The value for column 'qInvType' in table 'sp_GetMstDistinctByFundStockMasterID' is"& _ 
                                " DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Guard for the qFundCode property. When this returns True the getter would throw, so
            ''' callers branch on it before reading.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull into qFundCode. A later read of the qFundCode property then throws until
            ''' a string is assigned again.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for qMasterID. Returns True when the getter would otherwise raise
            ''' StrongTypingException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Use before reading MaturityDate. A True result means the Date property cannot
            ''' produce a value for this row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Distinguishes a missing yield from a stored zero, which the Double property cannot
            ''' do on its own.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseYTMNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseYTMNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqInvTypeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in the investment type cell. IsqInvTypeNull then returns True and the
            ''' qInvType getter throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqInvTypeNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_EodValMethod_MainRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table for this row, set in the constructor. The cast there ties the row
            ''' to this table type.
            ''' </summary>
            Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
            
            ''' <summary>
            ''' Same construction order as the other rows: the base constructor binds the row to its
            ''' table before the typed table is cached.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablesp_EodValMethod_Main = CType(Me.Table,sp_EodValMethod_MainDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Inherits DataRow
            
            ''' <summary>
            ''' The base class attaches the row first, then the owning table is cast and cached in a
            ''' typed field that every property of this row reads.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(Me.Table,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
            End Sub
            
            ''' <summary>
            ''' These getters have no Try/Catch, unlike the master-ID row. A DBNull cell therefore
            ''' surfaces as a plain InvalidCastException from CType, without a message naming the
            ''' column.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    ' Returns the transaction code cell as a String. It throws
                    ' InvalidCastException if the cell is DBNull.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    ' Remarks is read the same way as the code columns, so a row with no remarks
                    ' stored as DBNull throws on read rather than returning an empty string.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    ' The settlement ID and group columns are read and written independently.
                    ' Setting one does not change the other.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads the master buy ID as a String, with no DBNull handling of its own.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CType from Object to Short goes through the Visual Basic runtime conversion, so a
            ''' boxed Integer 7 becomes 7. A value outside -32768 to 32767 raises OverflowException.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn),Short)
                End Get
                Set
                    ' Assigns the Short boxed as an object. The column's own data type then
                    ' governs whether the stored value is accepted.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Shares its name with qFundCode on the master-ID row but reads this table's own
            ''' column object, so the two properties are not interchangeable across row types.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' String accessor for the CDS account cell. DBNull raises InvalidCastException here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns the cell as a Date. A DBNull TradeDate can be detected beforehand with the
            ''' inherited IsNull on the table's TradeDateColumn.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn),Date)
                End Get
                Set
                    ' Stores the given Date as is. The default Date value is written as a real
                    ' date, not as DBNull.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
