' Gives typed access to the pvaaDerSecurityPDFSelect table inside dsCALSAVODer: column accessors,
' row count and indexing, two ways to add rows, lookup by qStockCode, and cloning. InitVars looks
' each column up by name and stores it in a field, and every ...Column property returns that
' field. So InitVars must run against a table whose columns already exist before the accessors
' return anything but Nothing. Clone relies on CreateInstance to build an empty table of this
' type, then calls InitVars so the copy's fields point at its own columns. Option Strict Off
' allows implicit narrowing conversions and late binding throughout.
Option Strict Off
Option Explicit On

Namespace RS_CALSAVOTran
Partial Public Class dsCALSAVODer
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pvaaDerSecurityPDFSelectDataTable
        Inherits Global.System.Data.TypedTableBase(Of pvaaDerSecurityPDFSelectRow)
        
        ''' <summary>
        ''' Each ...Column property, this one included, just returns the field that InitVars set by
        ''' name lookup. Nothing is computed on access. Before InitVars runs, or when the table has
        ''' no column of that name, the property returns Nothing. The DebuggerNonUserCode attribute
        ''' makes the debugger step over these bodies when only user code is being debugged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnSpreadDepColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnSpreadDep
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnClearingFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnClearingFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMaxContractLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMaxContractLimit
            End Get
        End Property
        
        ''' <summary>
        ''' vaOptType_PutCall and vaOptType_AE are separate columns with separate accessors. Nothing
        ''' in this table links or checks their values against each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaOptType_PutCallColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaOptType_PutCall
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaOptType_AEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaOptType_AE
            End Get
        End Property
        
        ''' <summary>
        ''' The column returned here receives the Double fStrikePrice argument of the long Add
        ''' overload. The column definition decides the stored type, and the ItemArray assignment
        ''' converts the Double into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fStrikePriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfStrikePrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaLinkedAssetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaLinkedAsset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fIntRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfIntRate
            End Get
        End Property
        
        ''' <summary>
        ''' dtLCD and dtNCD are filled from Date parameters, which are value types. Through the long
        ''' Add overload they therefore always get a value and never DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtLCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtNCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DerTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDerTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaFloatIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaFloatIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iFrecuencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniFrecuency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFloatCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFloatCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyPairColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyPair
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iCalcMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniCalcMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCommAssetClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qUTFLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqUTFLink
            End Get
        End Property
        
        ''' <summary>
        ''' GuaranteedEndDate, like IssueDate below, is fed from a non-nullable Date parameter. A
        ''' caller that passes Nothing stores Date's default value rather than a null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GuaranteedEndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGuaranteedEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iTotalObsPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniTotalObsPeriod
            End Get
        End Property
        
        ''' <summary>
        ''' DerDescription is the last name looked up in InitVars and the last value in the Add
        ''' overload's array. It must stay last in both for the positional ItemArray mapping to line
        ''' up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DerDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDerDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Count returns Rows.Count, so it is zero for an empty table and counts every row held in
        ''' the collection. Browsable(false) keeps the property out of property grids and
        ''' design-time binding lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The Default property lets callers write table(i) and get a typed row back. The index is
        ''' zero-based and goes straight to Rows. An index below zero or at Count or above throws
        ''' IndexOutOfRangeException. CType throws InvalidCastException if the stored row is not a
        ''' pvaaDerSecurityPDFSelectRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pvaaDerSecurityPDFSelectRow
            Get
                Return CType(Me.Rows(index),pvaaDerSecurityPDFSelectRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row the caller has already built, normally one from NewRow that has had its
        ''' fields set. Rows.Add throws ArgumentException if the row is already in a table. It
        ''' throws ConstraintException if the row breaks a unique or key constraint. In both cases
        ''' nothing is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpvaaDerSecurityPDFSelectRow(ByVal row As pvaaDerSecurityPDFSelectRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and appends a row in one call, taking one argument per column in the table's
        ''' column order. All value-typed parameters (Date, Double, Decimal, Integer, Short,
        ''' Boolean) are non-nullable. This overload therefore cannot store DBNull in those columns;
        ''' for nulls, create the row with NewRow, set fields individually, and use the single-row
        ''' overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpvaaDerSecurityPDFSelectRow( _
                    ByVal qStockCode As String,  _
                    ByVal qEqtLink As String,  _
                    ByVal qBndLink As String,  _
                    ByVal qCshLink As String,  _
                    ByVal qDerLink As String,  _
                    ByVal ISINCode As String,  _
                    ByVal qAssetClass As String,  _
                    ByVal ComplianceAssetClass As String,  _
                    ByVal StockName As String,  _
                    ByVal Description As String,  _
                    ByVal qProductType As String,  _
                    ByVal ValMethod As String,  _
                    ByVal IssuedSize As Double,  _
                    ByVal qIssuerCode As String,  _
                    ByVal qKLSESector As Short,  _
                    ByVal qIntSector As Short,  _
                    ByVal qAssetAccType As String,  _
                    ByVal StockCurrency As String,  _
                    ByVal qCountryID As String,  _
                    ByVal Inactive As Short,  _
                    ByVal StockCycle As Integer,  _
                    ByVal LowCostMV As Integer,  _
                    ByVal ListedFlag As Short,  _
                    ByVal IslamicFlag As Short,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String,  _
                    ByVal RebatableFlag As Boolean,  _
                    ByVal RebateFeeRate As Decimal,  _
                    ByVal IDSource As Integer,  _
                    ByVal qDerType As String,  _
                    ByVal qCPCode As String,  _
                    ByVal Exchange As String,  _
                    ByVal MaturityDate As Date,  _
                    ByVal fPriceMultiple As Double,  _
                    ByVal iContractMultiple As Integer,  _
                    ByVal mnSpotMthDep As Decimal,  _
                    ByVal mnBackMthDep As Decimal,  _
                    ByVal mnSpreadDep As Decimal,  _
                    ByVal mnClearingFee As Decimal,  _
                    ByVal iMaxContractLimit As Integer,  _
                    ByVal vaOptType_PutCall As String,  _
                    ByVal vaOptType_AE As String,  _
                    ByVal fStrikePrice As Double,  _
                    ByVal vaLinkedAsset As String,  _
                    ByVal fIntRate As Double,  _
                    ByVal dtLCD As Date,  _
                    ByVal dtNCD As Date,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal DerTypeDesc As String,  _
                    ByVal vaFloatIndex As String,  _
                    ByVal iFrecuency As Integer,  _
                    ByVal qFloatCurrency As String,  _
                    ByVal Basis As Integer,  _
                    ByVal qCurrencyPair As String,  _
                    ByVal iCalcMethod As Short,  _
                    ByVal qCommAssetClass As String,  _
                    ByVal qUTFLink As String,  _
                    ByVal GuaranteedEndDate As Date,  _
                    ByVal IssueDate As Date,  _
                    ByVal iTotalObsPeriod As Short,  _
                    ByVal DerDescription As String) As pvaaDerSecurityPDFSelectRow
            ' NewRow creates a detached row that carries the table's schema and column defaults.
            ' The row is not part of Rows until the Add call below.
            Dim rowpvaaDerSecurityPDFSelectRow As pvaaDerSecurityPDFSelectRow = CType(Me.NewRow,pvaaDerSecurityPDFSelectRow)
            ' The array is positional, holding 61 values that map to column ordinals 0 through 60.
            ' For example, the ninth value, StockName, goes to whichever column sits at ordinal 8.
            ' Reordering these parameters or the table's columns silently writes data into the
            ' wrong columns instead of raising an error when the types are compatible.
            Dim columnValuesArray() As Object = New Object() {qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType, ValMethod, IssuedSize, qIssuerCode, qKLSESector, qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate, KeyInBy, RebatableFlag, RebateFeeRate, IDSource, qDerType, qCPCode, Exchange, MaturityDate, fPriceMultiple, iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee, iMaxContractLimit, vaOptType_PutCall, vaOptType_AE, fStrikePrice, vaLinkedAsset, fIntRate, dtLCD, dtNCD, qCurrencyCode, DerTypeDesc, vaFloatIndex, iFrecuency, qFloatCurrency, Basis, qCurrencyPair, iCalcMethod, qCommAssetClass, qUTFLink, GuaranteedEndDate, IssueDate, iTotalObsPeriod, DerDescription}
            ' Setting ItemArray converts each value to its column's type and writes it into the
            ' row. A value that cannot be converted throws here, while the row is still detached,
            ' so the table is left unchanged. ItemArray throws ArgumentException if the array has
            ' more entries than the table has columns.
            rowpvaaDerSecurityPDFSelectRow.ItemArray = columnValuesArray
            ' Constraints are checked when the row joins the collection. A duplicate key value
            ' throws ConstraintException and the row is not added.
            Me.Rows.Add(rowpvaaDerSecurityPDFSelectRow)
            ' Returns the same row object that now sits in Rows. Later changes made through it
            ' affect the table directly.
            Return rowpvaaDerSecurityPDFSelectRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by its primary key value and returns Nothing when no row matches.
        ''' Rows.Find throws MissingPrimaryKeyException if the table has no primary key. It throws
        ''' ArgumentException if the key has more than one column, because only one value is
        ''' supplied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCode(ByVal qStockCode As String) As pvaaDerSecurityPDFSelectRow
            ' The one-element array matches a single-column key. Passing Nothing through CType
            ' yields Nothing rather than an exception, so callers must check the result before
            ' using it.
            Return CType(Me.Rows.Find(New Object() {qStockCode}),pvaaDerSecurityPDFSelectRow)
        End Function
        
        ''' <summary>
        ''' Produces a table with the same schema but no rows. The base Clone creates the new
        ''' instance through CreateInstance, which is why the CType below succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The cast holds only because CreateInstance returns
            ' pvaaDerSecurityPDFSelectDataTable. Returning any other DataTable type would make
            ' this line throw InvalidCastException.
            Dim cln As pvaaDerSecurityPDFSelectDataTable = CType(MyBase.Clone,pvaaDerSecurityPDFSelectDataTable)
            ' Rebinds the clone's column fields by name to the clone's own columns. The accessor
            ' properties on the copy then return DataColumn objects that belong to the copy, not
            ' to this table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this override whenever it needs a fresh table of the same type, as in
        ''' Clone. Because of it, copies keep the typed row class and the accessors instead of
        ''' becoming a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The parameterless constructor is used, so the new instance goes through the same
            ' set-up as any table created directly.
            Return New pvaaDerSecurityPDFSelectDataTable()
        End Function
        
        ''' <summary>
        ''' Caches every column by name into the fields that the ...Column properties return. The
        ''' DataColumnCollection indexer returns Nothing for a name it cannot find instead of
        ''' throwing, so a renamed column shows up later as a Nothing field. Friend scope lets other
        ''' code in the assembly rebind the fields, and Clone calls it after copying the schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups go by name, not ordinal, so these assignments work even if columns are
            ' reordered. The positional array in the long Add overload, by contrast, would still
            ' be affected by such a reordering.
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnqEqtLink = MyBase.Columns("qEqtLink")
            Me.columnqBndLink = MyBase.Columns("qBndLink")
            Me.columnqCshLink = MyBase.Columns("qCshLink")
            Me.columnqDerLink = MyBase.Columns("qDerLink")
            Me.columnISINCode = MyBase.Columns("ISINCode")
            Me.columnqAssetClass = MyBase.Columns("qAssetClass")
            Me.columnComplianceAssetClass = MyBase.Columns("ComplianceAssetClass")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnValMethod = MyBase.Columns("ValMethod")
            Me.columnIssuedSize = MyBase.Columns("IssuedSize")
            Me.columnqIssuerCode = MyBase.Columns("qIssuerCode")
            Me.columnqKLSESector = MyBase.Columns("qKLSESector")
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnqCountryID = MyBase.Columns("qCountryID")
            Me.columnInactive = MyBase.Columns("Inactive")
            Me.columnStockCycle = MyBase.Columns("StockCycle")
            Me.columnLowCostMV = MyBase.Columns("LowCostMV")
            Me.columnListedFlag = MyBase.Columns("ListedFlag")
            Me.columnIslamicFlag = MyBase.Columns("IslamicFlag")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnRebatableFlag = MyBase.Columns("RebatableFlag")
            Me.columnRebateFeeRate = MyBase.Columns("RebateFeeRate")
            Me.columnIDSource = MyBase.Columns("IDSource")
            Me.columnqDerType = MyBase.Columns("qDerType")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnExchange = MyBase.Columns("Exchange")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columniContractMultiple = MyBase.Columns("iContractMultiple")
            Me.columnmnSpotMthDep = MyBase.Columns("mnSpotMthDep")
            Me.columnmnBackMthDep = MyBase.Columns("mnBackMthDep")
            Me.columnmnSpreadDep = MyBase.Columns("mnSpreadDep")
            Me.columnmnClearingFee = MyBase.Columns("mnClearingFee")
            Me.columniMaxContractLimit = MyBase.Columns("iMaxContractLimit")
            Me.columnvaOptType_PutCall = MyBase.Columns("vaOptType_PutCall")
            Me.columnvaOptType_AE = MyBase.Columns("vaOptType_AE")
            Me.columnfStrikePrice = MyBase.Columns("fStrikePrice")
            Me.columnvaLinkedAsset = MyBase.Columns("vaLinkedAsset")
            Me.columnfIntRate = MyBase.Columns("fIntRate")
            Me.columndtLCD = MyBase.Columns("dtLCD")
            Me.columndtNCD = MyBase.Columns("dtNCD")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnDerTypeDesc = MyBase.Columns("DerTypeDesc")
            Me.columnvaFloatIndex = MyBase.Columns("vaFloatIndex")
            Me.columniFrecuency = MyBase.Columns("iFrecuency")
            Me.columnqFloatCurrency = MyBase.Columns("qFloatCurrency")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnqCurrencyPair = MyBase.Columns("qCurrencyPair")
            Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
            Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
            Me.columnqUTFLink = MyBase.Columns("qUTFLink")
            Me.columnGuaranteedEndDate = MyBase.Columns("GuaranteedEndDate")
            Me.columnIssueDate = MyBase.Columns("IssueDate")
            Me.columniTotalObsPeriod = MyBase.Columns("iTotalObsPeriod")
            ' The last lookup, DerDescription, completes the 61 assignments, one for each value
            ' the long Add overload writes. A column added to the table needs its own line here
            ' and its own entry in that array.
            Me.columnDerDescription = MyBase.Columns("DerDescription")
        End Sub
        
    End Class
    
End Class
End Namespace
