' Wraps rows of several result tables in the DsProGenBo DataSet so callers get typed values
' instead of boxed objects. Each row class holds its owning typed table and reads and writes cells
' through that table's column objects, converting them to Decimal, Double, Date or String. Where a
' getter wraps its cast in Try, a DBNull cell becomes a StrongTypingException naming the column
' and table. The getters without Try let the InvalidCastException from the cast escape unchanged.
' Paired IsXNull and SetXNull methods test for and store DBNull without going through the typed
' getter, so callers should test before reading.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class pGetTrnTotFVCostByFundByDateRow
        Inherits DataRow
        
        ''' <summary>
        ''' Reads and writes the TotFaceValue cell through the typed table's column object rather
        ''' than by name. DebuggerNonUserCode makes the debugger step over this accessor, so a break
        ''' on a DBNull read lands in the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotFaceValue() As Decimal
            Get
                Try 
                    ' CType of a boxed Decimal such as 1500.25 returns 1500.25 unchanged. CType of
                    ' DBNull.Value cannot convert and throws InvalidCastException, which the Catch
                    ' below handles.
                    Return CType(Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn),Decimal)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. The
                    ' message names both column and table, so a log shows which result set
                    ' returned an empty total. Call IsTotFaceValueNull first to avoid this path.
                    Throw New StrongTypingException("The value for column 'TotFaceValue' in table 'pGetTrnTotFVCostByFundByDate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer applies the table's column type and
                ' constraints and raises its column change events. On an attached row in the
                ' Unchanged state, the write moves RowState to Modified.
                Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotCostFCNull() As Boolean
            ' IsNull inspects the stored cell without converting it. It returns True only for
            ' DBNull, so it is the way to check TotCostFC before any typed read.
            Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotCostFCNull()
            ' Convert.DBNull is the same object as DBNull.Value, so IsTotCostFCNull returns True
            ' after this call.
            Me(Me.tablepGetTrnTotFVCostByFundByDate.TotCostFCColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotFaceValueNull() As Boolean
            ' Example: after SetTotFaceValueNull this returns True. Reading TotFaceValue would
            ' then throw the StrongTypingException above.
            Return Me.IsNull(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotFaceValueNull()
            ' Stores DBNull rather than zero. Use this, not TotFaceValue = 0, when the total is
            ' unknown, so that IsTotFaceValueNull can tell the two cases apart.
            Me(Me.tablepGetTrnTotFVCostByFundByDate.TotFaceValueColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pGetMVFCByAssetClassRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every accessor in this
        ''' class reaches its column objects through it.
        ''' </summary>
        Private tablepGetMVFCByAssetClass As pGetMVFCByAssetClassDataTable
        
        ''' <summary>
        ''' Friend and taking a DataRowBuilder, so rows come from the table's own row creation, such
        ''' as NewRow, rather than from callers directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its table. Me.Table is only available after
            ' it runs, so this call must stay first.
            MyBase.New(rb)
            ' The cast runs once here instead of on every property access. If the row's table were
            ' not a pGetMVFCByAssetClassDataTable, construction would fail with
            ' InvalidCastException.
            Me.tablepGetMVFCByAssetClass = CType(Me.Table,pGetMVFCByAssetClassDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotMV() As Decimal
            Get
                Try 
                    ' A DBNull TotMV cell reaches the Catch; a stored value such as 250000 comes
                    ' back as Decimal 250000.
                    Return CType(Me(Me.tablepGetMVFCByAssetClass.TotMVColumn),Decimal)
                Catch e As InvalidCastException
                    ' The inner exception carries the original cast failure; check IsTotMVNull
                    ' before reading to avoid this.
                    Throw New StrongTypingException("The value for column 'TotMV' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String getter is guarded the same way as the Decimal one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qAssetClass() As String
            Get
                Try 
                    ' In Visual Basic, CType from DBNull to String is not an empty string: it
                    ' throws InvalidCastException, so a null asset class still reaches the Catch.
                    Return CType(Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'qAssetClass' in table 'pGetMVFCByAssetClass' is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is written as given. Use SetqAssetClassNull to mark the value as
                ' missing.
                Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotMVNull() As Boolean
            ' True when the TotMV cell holds DBNull. Callers can branch on this instead of
            ' catching StrongTypingException.
            Return Me.IsNull(Me.tablepGetMVFCByAssetClass.TotMVColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotMVNull()
            ' After this, IsTotMVNull returns True and reading TotMV throws.
            Me(Me.tablepGetMVFCByAssetClass.TotMVColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsqAssetClassNull() As Boolean
            ' Test this before reading qAssetClass. The getter throws on DBNull rather than
            ' returning Nothing.
            Return Me.IsNull(Me.tablepGetMVFCByAssetClass.qAssetClassColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetqAssetClassNull()
            ' Marks the asset class as missing with DBNull. IsqAssetClassNull then returns True.
            Me(Me.tablepGetMVFCByAssetClass.qAssetClassColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionTrnFundBrokerExpRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for the fund-level broker exposure row, assigned in the constructor
        ''' below.
        ''' </summary>
        Private tablepLorvoVexPositionTrnFundBrokerExp As pLorvoVexPositionTrnFundBrokerExpDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Casting once here lets CummAmount and qCPCode use typed column objects directly. A
            ' row on a table of another type fails here.
            Me.tablepLorvoVexPositionTrnFundBrokerExp = CType(Me.Table,pLorvoVexPositionTrnFundBrokerExpDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Try 
                    ' A stored amount such as -3200.75 is returned as is; a DBNull cell falls to
                    ' the Catch.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn),Decimal)
                Catch e As InvalidCastException
                    ' Wraps the cast failure with the column and table name. IsCummAmountNull is
                    ' the non-throwing check.
                    Throw New StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnFundBrokerExp' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Boxes the Decimal into the cell; the column's type and constraints are applied
                ' at this point.
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' This getter has no Try. A DBNull qCPCode surfaces as a bare
                ' InvalidCastException, not a StrongTypingException, so callers catching only the
                ' latter will miss it. Test with IsNull on qCPCodeColumn first if the cell may be
                ' empty.
                Return CType(Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn),String)
            End Get
            Set
                ' Writes the code directly into the cell through the typed column.
                Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.qCPCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummAmountNull() As Boolean
            ' True only for DBNull; it reads the raw cell, so it does not throw for an empty
            ' amount.
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummAmountNull()
            ' After this, IsCummAmountNull returns True and CummAmount throws.
            Me(Me.tablepLorvoVexPositionTrnFundBrokerExp.CummAmountColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionTrnComBrokerExpRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for the broker exposure row, paired in shape with the fund-level row
        ''' above.
        ''' </summary>
        Private tablepLorvoVexPositionTrnComBrokerExp As pLorvoVexPositionTrnComBrokerExpDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Same cast-once pattern. It must follow MyBase.New, which sets Me.Table.
            Me.tablepLorvoVexPositionTrnComBrokerExp = CType(Me.Table,pLorvoVexPositionTrnComBrokerExpDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CummAmount() As Decimal
            Get
                Try 
                    ' Same guard as the fund-level row. A DBNull CummAmount throws a
                    ' StrongTypingException naming pLorvoVexPositionTrnComBrokerExp.
                    Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CummAmount' in table 'pLorvoVexPositionTrnComBrokerExp' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Stores the amount through the typed column, so a value the column rejects fails
                ' here rather than on read.
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' Unguarded like the fund-level qCPCode, so DBNull here raises
                ' InvalidCastException straight from CType.
                Return CType(Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnComBrokerExp.qCPCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCummAmountNull() As Boolean
            ' Non-throwing test for CummAmount; check it before reading the property.
            Return Me.IsNull(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCummAmountNull()
            ' Stores DBNull, after which IsCummAmountNull returns True.
            Me(Me.tablepLorvoVexPositionTrnComBrokerExp.CummAmountColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_TaxGainsDisposalByFundRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for the tax gains disposal result, set in the constructor.
        ''' </summary>
        Private tablesp_TaxGainsDisposalByFund As sp_TaxGainsDisposalByFundDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Cast once so the accessors reach DateColumn, FundCodeColumn, RptGrpColumn and
            ' TotalColumn without further casts.
            Me.tablesp_TaxGainsDisposalByFund = CType(Me.Table,sp_TaxGainsDisposalByFundDataTable)
        End Sub
        
        ''' <summary>
        ''' The property is _Date while the column is Date. Date alone is a Visual Basic keyword,
        ''' and the Is_DateNull and Set_DateNull helpers below follow the property's spelling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _Date() As Date
            Get
                Try 
                    ' CType to Date succeeds for a stored DateTime and throws InvalidCastException
                    ' for DBNull, which the Catch converts.
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn),Date)
                Catch e As InvalidCastException
                    ' The message uses the column name Date, not the property name _Date, so
                    ' searches of the table schema match it.
                    Throw New StrongTypingException("The value for column 'Date' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundCode() As String
            Get
                Try 
                    ' A DBNull FundCode cannot be cast to String and reaches the Catch; check
                    ' IsFundCodeNull first.
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FundCode' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RptGrp() As String
            Get
                Try 
                    ' Same guard for RptGrp. An empty string is a valid value and passes through;
                    ' only DBNull throws.
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RptGrp' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Total is Double, unlike the Decimal amounts elsewhere here, so values follow binary
        ''' floating point. For example, 0.1 + 0.2 yields 0.30000000000000004, so compare totals
        ''' with a tolerance.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Double
            Get
                Try 
                    ' A boxed Double is returned unchanged; DBNull throws InvalidCastException and
                    ' is rewrapped below.
                    Return CType(Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Total' in table 'sp_TaxGainsDisposalByFund' is DBNull.", e)
                End Try
            End Get
            Set
                ' Boxes the Double into the cell.
                Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_DateNull() As Boolean
            ' Tests the Date column without conversion. True means reading _Date would throw.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.DateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_DateNull()
            ' Stores DBNull in the Date column, leaving Is_DateNull True.
            Me(Me.tablesp_TaxGainsDisposalByFund.DateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundCodeNull() As Boolean
            ' Non-throwing check for FundCode before reading the property.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundCodeNull()
            ' Marks FundCode as missing; the FundCode getter will then throw.
            Me(Me.tablesp_TaxGainsDisposalByFund.FundCodeColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRptGrpNull() As Boolean
            ' True only when RptGrp holds DBNull; an empty string returns False.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRptGrpNull()
            ' Stores DBNull in RptGrp.
            Me(Me.tablesp_TaxGainsDisposalByFund.RptGrpColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            ' Distinguishes an absent total from a total of 0.0, which the typed getter cannot
            ' express.
            Return Me.IsNull(Me.tablesp_TaxGainsDisposalByFund.TotalColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNull()
            ' After this, IsTotalNull returns True and reading Total throws.
            Me(Me.tablesp_TaxGainsDisposalByFund.TotalColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetFinYearStartRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for the single-column YearStart result.
        ''' </summary>
        Private tablesp_GetFinYearStart As sp_GetFinYearStartDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast runs once after the base constructor has attached the row.
            Me.tablesp_GetFinYearStart = CType(Me.Table,sp_GetFinYearStartDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearStart() As Date
            Get
                Try 
                    ' A stored DateTime comes back unchanged; DBNull goes to the Catch.
                    Return CType(Me(Me.tablesp_GetFinYearStart.YearStartColumn),Date)
                Catch e As InvalidCastException
                    ' Wraps the cast failure. Test IsYearStartNull when the result may hold no
                    ' date.
                    Throw New StrongTypingException("The value for column 'YearStart' in table 'sp_GetFinYearStart' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the date through the typed column.
                Me(Me.tablesp_GetFinYearStart.YearStartColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYearStartNull() As Boolean
            ' Reads the raw YearStart cell, so it does not raise the StrongTypingException.
            Return Me.IsNull(Me.tablesp_GetFinYearStart.YearStartColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearStartNull()
            ' Stores DBNull, after which YearStart cannot be read through the property.
            Me(Me.tablesp_GetFinYearStart.YearStartColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class sp_GetFinYearEndRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for the single-column YearEnd result.
        ''' </summary>
        Private tablesp_GetFinYearEnd As sp_GetFinYearEndDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Cast once here; later accesses use the typed column directly.
            Me.tablesp_GetFinYearEnd = CType(Me.Table,sp_GetFinYearEndDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearEnd() As Date
            Get
                Try 
                    ' A stored DateTime is returned as is; DBNull is converted to
                    ' StrongTypingException below.
                    Return CType(Me(Me.tablesp_GetFinYearEnd.YearEndColumn),Date)
                Catch e As InvalidCastException
                    ' The message names YearEnd and its table; IsYearEndNull is the non-throwing
                    ' check.
                    Throw New StrongTypingException("The value for column 'YearEnd' in table 'sp_GetFinYearEnd' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the date through the typed column.
                Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsYearEndNull() As Boolean
            ' True only for DBNull in YearEnd.
            Return Me.IsNull(Me.tablesp_GetFinYearEnd.YearEndColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearEndNull()
            ' Stores DBNull, so IsYearEndNull returns True afterwards.
            Me(Me.tablesp_GetFinYearEnd.YearEndColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexSettlementMasterDetailSelectRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table for the settlement row. All nine properties below read through it.
        ''' </summary>
        Private tablepLorvoVexSettlementMasterDetailSelect As pLorvoVexSettlementMasterDetailSelectDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast must follow MyBase.New; a table of the wrong type fails construction here.
            Me.tablepLorvoVexSettlementMasterDetailSelect = CType(Me.Table,pLorvoVexSettlementMasterDetailSelectDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qSettleID() As String
            Get
                ' None of this class's getters has a Try. DBNull in any column surfaces as a plain
                ' InvalidCastException from CType.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qSettleIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                ' Returns the string as stored. DBNull would throw, as above.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleDate() As Date
            Get
                ' CType to Date on DBNull throws InvalidCastException; it never yields a default
                ' date.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleAmt() As Decimal
            Get
                ' A stored settlement amount such as 10000.00 is returned as Decimal; DBNull
                ' throws.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleAmtColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleAmtColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Direct string read of the fund code column.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SettleBankAcc() As String
            Get
                ' Direct string read. The setter below stores whatever string it receives.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleBankAccColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.SettleBankAccColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qCPCode() As String
            Get
                ' Same unguarded read as the qCPCode properties on the exposure rows.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qCPCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.qCPCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInBy() As String
            Get
                ' Unguarded read of KeyInBy; DBNull throws InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.KeyInByColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.KeyInByColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KeyInDate() As Date
            Get
                ' Date read without a guard, so a missing key-in date raises InvalidCastException.
                Return CType(Me(Me.tablepLorvoVexSettlementMasterDetailSelect.KeyInDateColumn),Date)
            End Get
            Set
                ' Writing the date through the typed column marks an attached, unchanged row as
                ' Modified.
                Me(Me.tablepLorvoVexSettlementMasterDetailSelect.KeyInDateColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class pLorvoVexPositionTrnLookUpRow
        Inherits DataRow
        
        ''' <summary>
        ''' Rows are created only through a DataRowBuilder, so the table's own row creation builds
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table cast to its typed form for the four accessors below. The
            ' cast fails if the row belongs to another table type.
            Me.tablepLorvoVexPositionTrnLookUp = CType(Me.Table,pLorvoVexPositionTrnLookUpDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qEventTrxID() As String
            Get
                ' Unguarded string read; DBNull raises InvalidCastException directly.
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.qEventTrxIDColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.qEventTrxIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AccDate() As Date
            Get
                ' Unguarded Date read. A DBNull AccDate throws rather than returning a default.
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.AccDateColumn),Date)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.AccDateColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property qFundCode() As String
            Get
                ' Direct read of the fund code; DBNull throws from CType.
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.qFundCodeColumn),String)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.qFundCodeColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UnitFaceValue() As Decimal
            Get
                ' Decimal read without a guard; test the row's IsNull on UnitFaceValueColumn first
                ' if the cell may be empty.
                Return CType(Me(Me.tablepLorvoVexPositionTrnLookUp.UnitFaceValueColumn),Decimal)
            End Get
            Set
                Me(Me.tablepLorvoVexPositionTrnLookUp.UnitFaceValueColumn) = value
            End Set
        End Property
    End Class
    
End Class
End Namespace
