' Nested row classes of the DsProGenBo DataSet give named, typed access to the cells of rows from
' several result tables. Each row keeps a reference to its owning typed table. Every accessor
' passes one of that table's DataColumn objects to the inherited DataRow indexer and converts the
' Object it gets back to the property's type. Null handling works in pairs: an IsXNull function
' asks DataRow.IsNull about one column, and a SetXNull sub stores Convert.DBNull there. Callers
' should test the Is function before any typed read, because DBNull cannot become a String, Date
' or number. Rows are built from a DataRowBuilder, which System.Data supplies only while a table
' creates a row, so each row is bound to its table when it is constructed.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_GetBloombergIntegrationPositionRow
            Inherits DataRow
            
            ''' <summary>
            ''' Clears the first portfolio-name cell by storing Convert.DBNull, which is the
            ''' DBNull.Value singleton. After this call, DataRow.IsNull on the same column returns
            ''' True until a real value is written back.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPortfolio_NameNull()
                ' The write goes through the ordinary DataRow indexer, so it counts as an edit
                ' like any other. Column change events fire, and inside BeginEdit the DBNull is
                ' held as a proposed value until EndEdit.
                Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_NameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True only when the ISIN cell holds DBNull; any stored value gives False. Use
            ''' it as the guard before reading ISIN as a typed value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsISINNull() As Boolean
                ' DataRow.IsNull(DataColumn) reads the row's default version. On a row that has
                ' been deleted but not yet accepted, that version does not exist, so the call
                ' throws instead of answering.
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn)
            End Function
            
            ''' <summary>
            ''' Each column's null state is kept separately by the row, so clearing ISIN leaves the
            ''' Security, Sedol and Cusip cells as they were.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetISINNull()
                ' The cell is given the explicit database-null marker, which is what IsISINNull
                ' and DataRow.IsNull look for.
                Me(Me.tablesp_GetBloombergIntegrationPosition.ISINColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' After SetSecurityNull this returns True. After any non-null assignment to the column
            ''' it returns False again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSecurityNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn)
            End Function
            
            ''' <summary>
            ''' Marks the security cell as missing. Any later typed read of the column then meets
            ''' DBNull, so guard such reads with IsSecurityNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurityNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.SecurityColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Lets a caller tell whether this row carries a Sedol value before falling back to
            ''' another identifier column of the same row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSedolNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in the Sedol column only. The other identifier cells keep their
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSedolNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.SedolColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Same DBNull test as the other identifier checks, applied to the Cusip column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCusipNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn)
            End Function
            
            ''' <summary>
            ''' Marks the Cusip cell as missing by storing DBNull through the row indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCusipNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.CusipColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the descriptive name column, which is separate from the short Security column
            ''' tested by IsSecurityNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSecurity_NameNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSecurity_NameNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Security_NameColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Only DBNull makes this return True. A stored zero is still a value and gives False,
            ''' so "no position" and "zero position" stay distinguishable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPositionNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull rather than zero, so after this call IsPositionNull returns True and
            ''' the cell no longer reads as a numeric quantity.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPositionNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.PositionColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Like IsPositionNull, this separates a missing weight from a stored zero weight.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsWeightNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn)
            End Function
            
            ''' <summary>
            ''' Clears the weight cell to DBNull, leaving Position untouched.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetWeightNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.WeightColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' The market-price and cost-price columns are tested independently. One can be null
            ''' while the other holds a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMarket_PriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn)
            End Function
            
            ''' <summary>
            ''' Clears only the market-price cell. The cost price, if set, remains.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMarket_PriceNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Market_PriceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Returns True when the cost-price cell holds DBNull, regardless of the market-price
            ''' cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCost_PriceNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCost_PriceNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Cost_PriceColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' A missing as-of date is signalled only by DBNull. Check this before converting the
            ''' cell to a Date, since DBNull has no Date form.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsAs_of_DateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull into the as-of-date cell, so IsAs_of_DateNull returns True afterwards.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetAs_of_DateNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.As_of_DateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the New_Classification column for DBNull on this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNew_ClassificationNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNew_ClassificationNull()
                Me(Me.tablesp_GetBloombergIntegrationPosition.New_ClassificationColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Portfolio_Name_2 is a separate column from Portfolio_Name, and its null state is
            ''' tested on its own.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPortfolio_Name_2Null() As Boolean
                Return Me.IsNull(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column)
            End Function
            
            ''' <summary>
            ''' Clears only the second portfolio-name column. SetPortfolio_NameNull and this sub
            ''' never affect each other's cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPortfolio_Name_2Null()
                Me(Me.tablesp_GetBloombergIntegrationPosition.Portfolio_Name_2Column) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_GetMstDistinctByFundStockMasterIDRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed view of the owning table, assigned once in the constructor and read by every
            ''' property and null helper in this class to reach its DataColumn objects. Nothing in
            ''' the class reassigns it, so a row keeps pointing at the table that created it.
            ''' </summary>
            Private tablesp_GetMstDistinctByFundStockMasterID As sp_GetMstDistinctByFundStockMasterIDDataTable
            
            ''' <summary>
            ''' System.Data supplies the DataRowBuilder when the typed table creates a row, for
            ''' example through NewRow or a fill. Code therefore obtains rows from the table rather
            ''' than by calling New.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first. It attaches the row to the builder's table,
                ' which is what Me.Table returns on the next line.
                MyBase.New(rb)
                ' Narrows the untyped Table to this table class. If the builder came from a
                ' different table type, the cast throws InvalidCastException and no row is
                ' created.
                Me.tablesp_GetMstDistinctByFundStockMasterID = CType(Me.Table,sp_GetMstDistinctByFundStockMasterIDDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads the fund-code cell as a String and writes a String back to the same column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' The Try wraps only the conversion, so a failed cast can be reported in terms
                    ' of this column and table.
                    Try 
                        ' CType from Object to String goes through the Visual Basic runtime
                        ' conversion. A DBNull cell cannot be converted and raises
                        ' InvalidCastException.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn),String)
                    Catch e As InvalidCastException
                        ' Rewraps the cast failure as a StrongTypingException that names the
                        ' column and table, keeping the original exception as InnerException. For
                        ' example, after SetqFundCodeNull, reading qFundCode throws this
                        ' exception; testing IsqFundCodeNull first avoids it.
                        Throw New StrongTypingException("The value for column 'qFundCode' in table 'sp_GetMstDistinctByFundStockMasterID' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    ' The DataRow indexer lets the column convert and validate the value. A value
                    ' the column's DataType cannot hold fails inside the indexer with
                    ' ArgumentException.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Stock-code cell, with the same read and write rules as qFundCode. Guard reads with
            ''' IsqStockCodeNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        ' Same rewrap as for qFundCode. The inner exception carries the
                        ' conversion's own detail.
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'sp_GetMstDistinctByFundStockMasterID' is "& _ 
                                "DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Master-ID cell as a String. A DBNull cell makes the getter throw
            ''' StrongTypingException, so check IsqMasterIDNull first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qMasterID' in table 'sp_GetMstDistinctByFundStockMasterID' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Parcel identifier as a String, with the same DBNull rule as the other text columns
            ''' of this row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ParcelID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ParcelID' in table 'sp_GetMstDistinctByFundStockMasterID' is DB"& _ 
                                "Null.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Date is a value type, so the property has no Nothing with which to signal a missing
            ''' maturity date. A missing date is only visible through IsMaturityDateNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        ' CType of a DBNull cell to Date raises InvalidCastException, which the
                        ' Catch below turns into StrongTypingException.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MaturityDate' in table 'sp_GetMstDistinctByFundStockMasterID' "& _ 
                                "is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing to this Date property yields 1/1/0001, and that is stored
                    ' as a real date. The only way to make the cell null again is
                    ' SetMaturityDateNull.
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Double value of the purchase yield. Zero and missing are different states here: null
            ''' exists only in the DBNull cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PurchaseYTM() As Double
                Get
                    Try 
                        ' The runtime conversion turns the stored Object into a Double. A DBNull
                        ' cell fails here and is reported as a StrongTypingException below.
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PurchaseYTM' in table 'sp_GetMstDistinctByFundStockMasterID' i"& _ 
                                "s DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning 0.0 stores a real zero, so IsPurchaseYTMNull returns False
                    ' afterwards. Use SetPurchaseYTMNull to record "no value".
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Investment-type cell as a String, following the same DBNull rule as the other text
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qInvType() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qInvType' in table 'sp_GetMstDistinctByFundStockMasterID' is D"& _ 
                                "BNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' When this returns True, reading the qFundCode property will throw
            ''' StrongTypingException. When it returns False, the getter's conversion can proceed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Puts DBNull into the fund-code cell. This is the route to a null value, since the
            ''' property getter cannot return one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the qStockCode getter. It returns True only while the cell holds DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears the stock-code cell to DBNull without touching the other columns of the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the qMasterID getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqMasterIDNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in the master-ID cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqMasterIDNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qMasterIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the ParcelID getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsParcelIDNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in the parcel-ID cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetParcelIDNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.ParcelIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Because the MaturityDate property cannot represent absence, this is the only way to
            ''' tell a missing maturity date from a stored one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn)
            End Function
            
            ''' <summary>
            ''' Clears the maturity date. An assignment of Nothing through the property would
            ''' instead store 1/1/0001.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.MaturityDateColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Distinguishes a missing yield from a stored 0.0, which reads as False here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPurchaseYTMNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn)
            End Function
            
            ''' <summary>
            ''' Marks the yield as missing by storing DBNull rather than a numeric value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPurchaseYTMNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.PurchaseYTMColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the qInvType getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqInvTypeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in the investment-type cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqInvTypeNull()
                Me(Me.tablesp_GetMstDistinctByFundStockMasterID.qInvTypeColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class sp_EodValMethod_MainRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed view of the owning table, set in the constructor. The class adds no typed
            ''' column members, so its cells are reached through the inherited DataRow indexer by
            ''' column name or DataColumn.
            ''' </summary>
            Private tablesp_EodValMethod_Main As sp_EodValMethod_MainDataTable
            
            ''' <summary>
            ''' Built only from a DataRowBuilder supplied while the typed table creates a row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' Binds the row to its table before Me.Table is read on the next line.
                MyBase.New(rb)
                ' Throws InvalidCastException if the builder's table is not the typed EodValMethod
                ' table.
                Me.tablesp_EodValMethod_Main = CType(Me.Table,sp_EodValMethod_MainDataTable)
            End Sub
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDRow
            Inherits DataRow
            
            ''' <summary>
            ''' Built from a DataRowBuilder, like the other row classes, so the row belongs to its
            ''' table from construction on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Caches the typed table so the properties below can reach their DataColumn
                ' objects. The cast fails with InvalidCastException for any other table type.
                Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID = CType(Me.Table,pvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelIDDataTable)
            End Sub
            
            ''' <summary>
            ''' Unlike the previous row class, this getter has no Try. A DBNull cell surfaces as the
            ''' plain InvalidCastException from the conversion, not as StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qEventTrxID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn),String)
                End Get
                Set
                    ' Stores the String through the DataRow indexer, where the column converts and
                    ' validates it.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qEventTrxIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Transaction-code cell as a String. A DBNull cell raises InvalidCastException on
            ''' read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTrnCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTrnCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Product-type cell as a String, with the same direct conversion and no null guard.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProductType() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qProductTypeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Remarks cell as a String. A DBNull cell makes the getter throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Remarks() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.RemarksColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Settlement identifier as a String, read by direct conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Settlement-group cell as a String, read by direct conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleGroup() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.SettleGroupColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Voucher identifier as a String. A DBNull cell throws on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qVoucherID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qVoucherIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Master-buy identifier as a String, read by direct conversion of the stored Object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MasterBuyID() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.MasterBuyIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Short value of the transaction-method cell. As a value type it cannot hold Nothing,
            ''' and assigning Nothing stores 0.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qTranMethod() As Short
                Get
                    ' The runtime conversion to Short is range-checked. A stored 40000 raises
                    ' OverflowException, since Short spans -32768 to 32767, and a DBNull cell
                    ' raises InvalidCastException.
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn),Short)
                End Get
                Set
                    ' The Short is stored through the indexer, and the column converts it to its
                    ' own DataType.
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qTranMethodColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads this table's own fund-code column. It is independent of the qFundCode property
            ''' of the MasterID row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Depository-account cell as a String, read by direct conversion.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qCDSAcc() As String
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn),String)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.qCDSAccColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Trade date as a Date. A DBNull cell raises InvalidCastException, and assigning
            ''' Nothing stores 1/1/0001 as a real date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TradeDate() As Date
                Get
                    Return CType(Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn),Date)
                End Get
                Set
                    Me(Me.tablepvLorvoVexPositionTrnSelectbyFundStockTradeDTProdTypeTrnModeParcelID.TradeDateColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
