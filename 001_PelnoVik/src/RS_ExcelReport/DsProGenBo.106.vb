' Defines typed row classes for three tables of the DsProGenBo data set. Each class wraps a
' DataRow and reads and writes cells through column objects held by the row's own typed table. A
' table builds each row from a DataRowBuilder. The constructor casts Me.Table to the typed table
' class once and keeps that reference for every later property call. The maturity row's getters
' turn a failed conversion of a DBNull cell into a StrongTypingException that names the column and
' table, while the other row's two getters let the raw InvalidCastException through. Setters write
' straight into the cell and do no checks of their own.
Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits DataSet
    
    ''' <summary>
    ''' Typed row for the spUpdateMstByEventID table. The class is not partial and declares no
    ''' column properties, so callers read and write its cells through the base DataRow indexer.
    ''' </summary>
    Public Class spUpdateMstByEventIDRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning table cast to its typed class. It is assigned once in the constructor, and no
        ''' code in this class changes it afterwards.
        ''' </summary>
        Private tablespUpdateMstByEventID As spUpdateMstByEventIDDataTable
        
        ''' <summary>
        ''' Friend access and the DataRowBuilder parameter keep construction inside the assembly.
        ''' Rows come from the DataTable's own row creation path, such as NewRow or loading, which
        ''' supplies the builder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first because it binds the row to the builder's table.
            ' Before that call, Me.Table has nothing to cast.
            MyBase.New(rb)
            ' If the builder's table is not a spUpdateMstByEventIDDataTable, this cast throws
            ' InvalidCastException and no row is created.
            Me.tablespUpdateMstByEventID = CType(Me.Table,spUpdateMstByEventIDDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class pLorvoVexNavTwrrHst_BloombergAIMRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table reference that qFundCode and NAV use to reach their DataColumn objects. Each
        ''' access indexes the cell by column object rather than by name, and none repeats the cast
        ''' of Me.Table.
        ''' </summary>
        Private tablepLorvoVexNavTwrrHst_BloombergAIM As pLorvoVexNavTwrrHst_BloombergAIMDataTable
        
        ''' <summary>
        ''' Same construction order as the other row classes: base binding first, then one cast of
        ''' the table that both properties depend on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' A table of the wrong type fails here at row creation, before any property is read.
            Me.tablepLorvoVexNavTwrrHst_BloombergAIM = CType(Me.Table,pLorvoVexNavTwrrHst_BloombergAIMDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the maturity row, the getters in this class have no Try block. A DBNull cell is
        ''' therefore reported as a plain InvalidCastException, not a StrongTypingException, so
        ''' callers that catch only StrongTypingException will not see it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' CType on the Object returned by the indexer uses Visual Basic runtime
                ' conversion, so the stored value must convert to String, and DBNull.Value does
                ' not.
                Return CType(Me(Me.tablepLorvoVexNavTwrrHst_BloombergAIM.qFundCodeColumn),String)
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events. It throws DeletedRowInaccessibleException if the row has been deleted.
                Me(Me.tablepLorvoVexNavTwrrHst_BloombergAIM.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NAV is read as Decimal: a cell holding 12.5 returns 12.5D, and an empty cell fails the
        ''' cast with InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NAV() As Decimal
            Get
                ' Reading from a deleted row throws DeletedRowInaccessibleException inside the
                ' indexer before CType runs.
                Return CType(Me(Me.tablepLorvoVexNavTwrrHst_BloombergAIM.NAVColumn),Decimal)
            End Get
            Set
                ' The parameter is a Decimal, so assigning Nothing stores 0 rather than DBNull,
                ' and this setter cannot clear the cell.
                Me(Me.tablepLorvoVexNavTwrrHst_BloombergAIM.NAVColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class spGetMissOutMaturedCshHoldingToGenerateMaturityRow
        Inherits DataRow
        
        ''' <summary>
        ''' Constructor for the maturity row. After the base constructor binds the row to its table,
        ''' the typed table is cached so each accessor below can reach its column object directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' A table of any other type makes this cast throw InvalidCastException during row
            ' creation, so every accessor can rely on the cached reference being of the expected
            ' class.
            Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity = CType(Me.Table,spGetMissOutMaturedCshHoldingToGenerateMaturityDataTable)
        End Sub
        
        ''' <summary>
        ''' Every getter in this class follows one pattern: index the cell by column object, convert
        ''' it with CType, and turn an InvalidCastException into a StrongTypingException. That
        ''' exception carries the column and table names and keeps the original as InnerException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterFlag() As Integer
            Get
                Try 
                    ' If the stored value is too large for an Integer, the conversion raises
                    ' OverflowException. This Catch does not handle it, so it reaches the caller
                    ' unchanged.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qMasterFlagColumn),Integer)
                Catch e As InvalidCastException
                    ' The two string pieces joined by & form the full table name, so the message
                    ' reads: The value for column 'qMasterFlag' in table
                    ' 'spGetMissOutMaturedCshHoldingToGenerateMaturity' is DBNull.
                    Throw New StrongTypingException("The value for column 'qMasterFlag' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to this Integer property stores 0, not DBNull, so the cell
                ' cannot be emptied through it.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qMasterFlagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a missing date cannot come back as Nothing. The getter throws
        ''' instead, and callers must avoid reading cells that hold DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HistoryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.HistoryDateColumn),Date)
                Catch e As InvalidCastException
                    ' Worked case: a row loaded with DBNull in HistoryDate makes CType throw
                    ' InvalidCastException. It is caught here and rethrown as
                    ' StrongTypingException with HistoryDate in the message.
                    Throw New StrongTypingException("The value for column 'HistoryDate' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing passes Date.MinValue, which is stored as a real date value
                ' rather than DBNull.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.HistoryDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String columns use the same Try block. A DBNull cell fails the string conversion, so an
        ''' empty identifier surfaces as an exception rather than as Nothing or an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qMasterID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qMasterIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qMasterID' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Strings are stored as given, with no trimming or case change, so later
                ' comparisons on this value see exactly what was assigned.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qMasterIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text as is; this property does not interpret or validate the product
        ''' type.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qProductType() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qProductTypeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qProductType' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                ' No check ties this value to the other columns; any string is accepted and
                ' written to the cell.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qProductTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the cast failure is translated. A DeletedRowInaccessibleException from reading a
        ''' deleted row passes straight through the Catch.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurchaseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PurchaseDate' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Like HistoryDate, this setter cannot store DBNull, because a Date argument
                ' always carries a value.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.PurchaseDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The date properties are independent: nothing here enforces an order between
        ''' PurchaseDate, MarketValueDate and MaturityDate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValueDate' in table 'spGetMissOutMaturedCshHoldingToGenerate"& _ 
                            "Maturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that needs the maturity date of a row with an empty cell gets
        ''' StrongTypingException, so the value must be known to be present before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaturityDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MaturityDateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MaturityDate' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer leaves the change pending in the row's current
                ' version, and RowState becomes Modified until the data set accepts or rejects
                ' changes.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MaturityDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same column name as in pLorvoVexNavTwrrHst_BloombergAIMRow, but here an empty cell gives
        ''' StrongTypingException rather than a bare InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qFundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qFundCode' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturi"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qFundCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column read through the same conversion; only DBNull fails it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qStockCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qStockCode' in table 'spGetMissOutMaturedCshHoldingToGenerateMatu"& _ 
                            "rity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.qStockCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string property needs no numeric conversion, so the only failure caught is the cast of
        ''' a DBNull cell.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParcelID() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ParcelID' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturit"& _ 
                            "y' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value goes into the cell with no length check in this setter; any MaxLength
                ' set on the column is left to the DataColumn to apply.
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ParcelIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount read through CType. A stored 100.00 returns 100.00D, while DBNull becomes
        ''' StrongTypingException naming UnitFaceValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnitFaceValue' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnitFaceValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with the same wrapping. Arithmetic between CostSC and the other Decimal
        ''' columns stays exact because no Double is involved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostSC' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read independently of CostSC. Nothing here derives one cost from the other, so each must
        ''' be set on its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CostFC' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another Decimal column read and written with the same pattern. Its value does not depend
        ''' on CostFC in this code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DevCostFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DevCostFC' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturi"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DevCostFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain text. This property enforces no set of allowed status values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Status' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturity"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.StatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal value with the standard DBNull wrapping. The setter writes any Decimal,
        ''' including negative numbers, with no range check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BookValue' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although it sits next to BookValue, it maps to its own column, and a DBNull here fails
        ''' only this getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookValue1Int() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'BookValue1Int' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.BookValue1IntColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount. An empty cell makes this getter throw rather than return 0, so totals
        ''' over many rows fail on the first missing value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueSC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValueSC' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueSCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as MarketValueSC. The two market values are stored separately, and no
        ''' conversion links them here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketValueFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MarketValueFC' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.MarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads a separate reference column. Changing MarketValueFC does not update it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RefMarketValueFC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RefMarketValueFC' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.RefMarketValueFCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read with the standard wrapping. A cell set to 0 returns 0D, whereas an unset
        ''' DBNull cell throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LastMarketValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LastMarketValue' in table 'spGetMissOutMaturedCshHoldingToGenerateM"& _ 
                            "aturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.LastMarketValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the surrounding amounts, this property is Double. Multiplying it by a Decimal
        ''' amount yields a Double, which needs CDec to go back into a Decimal property when Option
        ''' Strict is on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExchgRate() As Double
            Get
                Try 
                    ' CType to Double goes through Visual Basic runtime conversion, so a numeric
                    ' cell of another type is converted, while DBNull still fails and is wrapped
                    ' below.
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ExchgRate' in table 'spGetMissOutMaturedCshHoldingToGenerateMatur"& _ 
                            "ity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ExchgRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column read with the standard wrapping. It is not computed from the market value
        ''' or cost columns in this code.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnrealisedGainsStock' in table 'spGetMissOutMaturedCshHoldingToGene"& _ 
                            "rateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as String, unlike UnrealisedGainsStock, so it returns stored text and no numeric
        ''' conversion takes place.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsStock() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DRGainsStock' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text paired in the table with DRGainsStock. Each is read and set separately, and neither
        ''' setter touches the other column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsStock() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRGainsStock' in table 'spGetMissOutMaturedCshHoldingToGenerateMat"& _ 
                            "urity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsStockColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal column separate from UnrealisedGainsStock. Reading one never reads or fills the
        ''' other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnrealisedGainsExchg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UnrealisedGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGen"& _ 
                            "erateMaturity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.UnrealisedGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored text, read with the same DBNull-to-StrongTypingException translation as the other
        ''' string columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'DRGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.DRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text column. Assigning it marks the row modified like every other setter in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CRGainsExchg() As String
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CRGainsExchg' in table 'spGetMissOutMaturedCshHoldingToGenerateMa"& _ 
                            "turity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.CRGainsExchgColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last accessor of the class. Like the others, its setter accepts any Decimal without a
        ''' range check, and its getter throws StrongTypingException when the cell is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ValGains() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ValGains' in table 'spGetMissOutMaturedCshHoldingToGenerateMaturi"& _ 
                            "ty' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablespGetMissOutMaturedCshHoldingToGenerateMaturity.ValGainsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
