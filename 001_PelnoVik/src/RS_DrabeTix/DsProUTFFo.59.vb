' Adds typed column access to two row classes nested in the DsProUTFFo DataSet: one reads and
' writes cells of the paaUTFCorporateEventSelectStatus table, the other cells of the
' sp_GetDataAfterUTFCorpEvent table. Each row reaches its cells through the DataColumn objects of
' its own typed table, held in a table field that the row constructor fills from Me.Table, so that
' field has to be set before any accessor runs. Value properties cast the stored object to the
' column's .NET type and turn the InvalidCastException that a DBNull cell produces into a
' StrongTypingException. Because the value properties cannot carry DBNull, each column pairs with
' an IsXxxNull test to call before reading and a SetXxxNull method to empty the cell.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class paaUTFCorporateEventSelectStatusRow
            Inherits DataRow
            
            ''' <summary>
            ''' Reads the MaturityDate cell as a Date. A cell holding DBNull cannot be converted to
            ''' Date, so the cast throws InvalidCastException, and the getter rethrows it as a
            ''' StrongTypingException that keeps the original as its InnerException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property MaturityDate() As Date
                Get
                    Try 
                        ' The DataRow indexer returns the default version of the cell: the
                        ' proposed value while the row is inside BeginEdit, otherwise the current
                        ' value. Passing the cached DataColumn avoids a lookup by column name on
                        ' every read.
                        Return CType(Me(Me.tablepaaUTFCorporateEventSelectStatus.MaturityDateColumn),Date)
                    Catch e As InvalidCastException
                        ' Only InvalidCastException is wrapped. Any other exception from the
                        ' indexer, such as the one raised when reading a row that has already been
                        ' deleted, passes through unchanged. The message is two string pieces
                        ' joined with &, so it reads as one sentence.
                        Throw New StrongTypingException("The value for column 'MaturityDate' in table 'paaUTFCorporateEventSelectStatus' is DBNul"& _ 
                                "l.", e)
                    End Try
                End Get
                Set
                    ' Boxes the Date and stores it through the indexer, which raises the table's
                    ' column-changing and column-changed events and moves an Unchanged row to
                    ' Modified. A Date can never be DBNull, so emptying this cell is left to
                    ' SetMaturityDateNull.
                    Me(Me.tablepaaUTFCorporateEventSelectStatus.MaturityDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Same read pattern for SettleDate. A row whose IsSettleDateNull() returns True throws
            ''' StrongTypingException here, while a filled cell returns its Date as stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleDate() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablepaaUTFCorporateEventSelectStatus.SettleDateColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SettleDate' in table 'paaUTFCorporateEventSelectStatus' is DBNu"& _ 
                                "ll.", e)
                    End Try
                End Get
                Set
                    ' Any assignment here replaces a DBNull in the cell, after which
                    ' IsSettleDateNull returns False until SetSettleDateNull runs.
                    Me(Me.tablepaaUTFCorporateEventSelectStatus.SettleDateColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' SettleCurr is a String. VB's conversion of a DBNull object to String fails with
            ''' InvalidCastException, so an empty currency cell throws here rather than returning
            ''' Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SettleCurr() As String
                Get
                    Try 
                        ' CType on Object goes through the VB runtime conversions, so the value
                        ' comes back only when the cell holds something convertible to String;
                        ' DBNull is not.
                        Return CType(Me(Me.tablepaaUTFCorporateEventSelectStatus.SettleCurrColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SettleCurr' in table 'paaUTFCorporateEventSelectStatus' is DBNull"& _ 
                                ".", e)
                    End Try
                End Get
                Set
                    ' Writes go through the column object, so DataColumn checks such as a
                    ' MaxLength set on a string column apply when the value is stored.
                    Me(Me.tablepaaUTFCorporateEventSelectStatus.SettleCurrColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Reads Price as Double. CType on Object converts any numeric value the cell holds, so
            ''' a cell holding 12.5 returns 12.5, while an empty cell raises StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Price() As Double
                Get
                    Try 
                        ' Double is a binary floating type, so fractions such as 0.1 are held
                        ' approximately once read. The Decimal columns of
                        ' sp_GetDataAfterUTFCorpEventRow keep exact decimal digits.
                        Return CType(Me(Me.tablepaaUTFCorporateEventSelectStatus.PriceColumn),Double)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Price' in table 'paaUTFCorporateEventSelectStatus' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' After this assignment IsPriceNull returns False until SetPriceNull stores
                    ' DBNull again.
                    Me(Me.tablepaaUTFCorporateEventSelectStatus.PriceColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Returns True only when the DECLAREID cell holds DBNull. DataRow.IsNull tests for
            ''' DBNull, so a stored zero or any other real value counts as not null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDECLAREIDNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.DECLAREIDColumn)
            End Function
            
            ''' <summary>
            ''' System.Convert.DBNull is the same object as DBNull.Value. Storing it succeeds only
            ''' if the column allows DBNull; with AllowDBNull set to False the DataRow throws
            ''' NoNullAllowedException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDECLAREIDNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.DECLAREIDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' After SetqStockCodeNull runs on this row, this returns True. Assigning any value to
            ''' the cell makes it return False again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.qStockCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Callers read the StockName cell safely by testing this first. A True result means
            ''' the raw cell is DBNull.Value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsStockNameNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.StockNameColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetStockNameNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.StockNameColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqTrnCodeNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.qTrnCodeColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqTrnCodeNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.qTrnCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTrnDescNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.TrnDescColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTrnDescNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.TrnDescColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Checks the DeclareDate cell for DBNull without reading it, so it never throws the
            ''' StrongTypingException a typed read would.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDeclareDateNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.DeclareDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDeclareDateNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.DeclareDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsExecuteDateNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.ExecuteDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetExecuteDateNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.ExecuteDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTBasisNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.TBasisColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTBasisNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.TBasisColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRatioNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.RatioColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRatioNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.RatioColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRemarksNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.RemarksColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRemarksNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.RemarksColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMSTCOUNTNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.MSTCOUNTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMSTCOUNTNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.MSTCOUNTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTRNCOUNTNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.TRNCOUNTColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTRNCOUNTNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.TRNCOUNTColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsDECSTATUSNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.DECSTATUSColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetDECSTATUSNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.DECSTATUSColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSELECTDATENull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.SELECTDATEColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSELECTDATENull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.SELECTDATEColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRoundOptionNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.RoundOptionColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRoundOptionNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.RoundOptionColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsRoundDecPointNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.RoundDecPointColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetRoundDecPointNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.RoundDecPointColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsMaturityDateNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.MaturityDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetMaturityDateNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.MaturityDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettleDateNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.SettleDateColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettleDateNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.SettleDateColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSettleCurrNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.SettleCurrColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSettleCurrNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.SettleCurrColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsPriceNull() As Boolean
                Return Me.IsNull(Me.tablepaaUTFCorporateEventSelectStatus.PriceColumn)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetPriceNull()
                Me(Me.tablepaaUTFCorporateEventSelectStatus.PriceColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class sp_GetDataAfterUTFCorpEventRow
            Inherits DataRow
            
            ''' <summary>
            ''' Rows are built by the owning table, through NewRow or while the table is loaded, and
            ''' the table supplies the DataRowBuilder. Friend access keeps code outside this
            ''' assembly from constructing a row directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Caches the typed table so every accessor below can reach its column objects. The
                ' cast throws InvalidCastException if the builder's table is not a
                ' sp_GetDataAfterUTFCorpEventDataTable.
                Me.tablesp_GetDataAfterUTFCorpEvent = CType(Me.Table,sp_GetDataAfterUTFCorpEventDataTable)
            End Sub
            
            ''' <summary>
            ''' Reads qFundCode as String and wraps the InvalidCastException from a DBNull cell in
            ''' StrongTypingException. Callers test IsqFundCodeNull first when the cell may be
            ''' empty.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.qFundCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qFundCode' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.qFundCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' This qStockCode is bound to the sp_GetDataAfterUTFCorpEvent table's column, not to
            ''' the like-named column of paaUTFCorporateEventSelectStatus; each row class uses its
            ''' own table's column object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.qStockCodeColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qStockCode' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.qStockCodeColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Decimal columns keep exact decimal digits: a cell holding 1.25 returns exactly
            ''' 1.25D. An empty cell raises StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranUFV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.TranUFVColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TranUFV' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.TranUFVColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Holding reads and writes only its own cell; nothing here recomputes any other column
            ''' from it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Holding() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.HoldingColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'Holding' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.HoldingColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PrevUFV and TranUFV are separate cells. Setting one leaves the other as it was, so
            ''' any relation between them has to be kept by the caller.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PrevUFV() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.PrevUFVColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PrevUFV' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.PrevUFVColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TranCostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.TranCostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TranCostSC' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.TranCostSCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CostSC and CostFC are independent cells. This setter writes only CostSC and derives
            ''' nothing for CostFC.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.CostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostSC' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.CostSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.CostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CostFC' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.CostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PrevCostSC and PrevCostFC are also separate from CostSC and CostFC. Writing a
            ''' current cost does not move the old value into the Prev cells.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PrevCostSC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.PrevCostSCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PrevCostSC' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.PrevCostSCColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property PrevCostFC() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.PrevCostFCColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PrevCostFC' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.PrevCostFCColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' qMasterID follows the String pattern: a DBNull cell throws StrongTypingException
            ''' instead of returning Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qMasterID() As String
                Get
                    Try 
                        Return CType(Me(Me.tablesp_GetDataAfterUTFCorpEvent.qMasterIDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'qMasterID' in table 'sp_GetDataAfterUTFCorpEvent' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablesp_GetDataAfterUTFCorpEvent.qMasterIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Lets a caller check qFundCode for DBNull without triggering the exception the typed
            ''' getter raises.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqFundCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetDataAfterUTFCorpEvent.qFundCodeColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in qFundCode, which the qFundCode property setter cannot express. It
            ''' succeeds only when the column allows nulls.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqFundCodeNull()
                Me(Me.tablesp_GetDataAfterUTFCorpEvent.qFundCodeColumn) = System.Convert.DBNull
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqStockCodeNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetDataAfterUTFCorpEvent.qStockCodeColumn)
            End Function
            
            ''' <summary>
            ''' Clears this table's qStockCode cell only. The same-named method in
            ''' paaUTFCorporateEventSelectStatusRow works on the other table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqStockCodeNull()
                Me(Me.tablesp_GetDataAfterUTFCorpEvent.qStockCodeColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guards the TranUFV getter: when this returns True, reading TranUFV raises
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTranUFVNull() As Boolean
                Return Me.IsNull(Me.tablesp_GetDataAfterUTFCorpEvent.TranUFVColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
