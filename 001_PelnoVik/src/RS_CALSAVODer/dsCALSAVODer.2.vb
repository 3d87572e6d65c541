' Extends a typed DataSet table whose rows describe a security, with columns such as stock codes,
' derivative terms, rates, dates and currencies. Column properties hand out DataColumn references
' that InitVars caches in fields by looking each column up by name. Count and the default Item
' property give typed access to Rows. The Add overloads, FindByqStockCode, Clone and
' CreateInstance build, find and copy rows and tables. InitVars must run once the columns exist in
' Columns, or every column property returns Nothing; Clone calls it for that reason, so the copy's
' properties point at the copy's own columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_CALSAVODer
    
    Partial Public Class dsCALSAVODer
        Inherits DataSet
        
        Partial Public Class pvaaDerSecurityPDFSelectDataTable
            Inherits TypedTableBase(Of pvaaDerSecurityPDFSelectRow)
            
            ''' <summary>
            ''' Each Column property returns the field that InitVars cached, so reading it costs no
            ''' name lookup. It returns Nothing if InitVars has not run or if the named column was
            ''' absent when it ran. DebuggerNonUserCode makes the debugger step over these getters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpreadDepColumn() As DataColumn
                Get
                    Return Me.columnmnSpreadDep
                End Get
            End Property
            
            ''' <summary>
            ''' The Add overload passes mnClearingFee as a Decimal, as it does mnSpotMthDep,
            ''' mnBackMthDep and mnSpreadDep, so values such as 0.1 reach the row without binary
            ''' rounding.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnClearingFeeColumn() As DataColumn
                Get
                    Return Me.columnmnClearingFee
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iMaxContractLimitColumn() As DataColumn
                Get
                    Return Me.columniMaxContractLimit
                End Get
            End Property
            
            ''' <summary>
            ''' vaOptType_PutCall and vaOptType_AE are filled from String parameters of the Add
            ''' overload; nothing in this table limits which strings are accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_PutCallColumn() As DataColumn
                Get
                    Return Me.columnvaOptType_PutCall
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaOptType_AEColumn() As DataColumn
                Get
                    Return Me.columnvaOptType_AE
                End Get
            End Property
            
            ''' <summary>
            ''' The Add overload passes fStrikePrice as a Double, as it does fIntRate and
            ''' fPriceMultiple, so a value like 0.1 travels as the nearest binary fraction rather
            ''' than exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fStrikePriceColumn() As DataColumn
                Get
                    Return Me.columnfStrikePrice
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaLinkedAssetColumn() As DataColumn
                Get
                    Return Me.columnvaLinkedAsset
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property fIntRateColumn() As DataColumn
                Get
                    Return Me.columnfIntRate
                End Get
            End Property
            
            ''' <summary>
            ''' dtLCD and dtNCD arrive as Date parameters in the Add overload. A Date is a value
            ''' type, so that overload cannot leave these columns empty; passing Nothing gives
            ''' Date's minimum value instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtLCDColumn() As DataColumn
                Get
                    Return Me.columndtLCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtNCDColumn() As DataColumn
                Get
                    Return Me.columndtNCD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerTypeDescColumn() As DataColumn
                Get
                    Return Me.columnDerTypeDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property vaFloatIndexColumn() As DataColumn
                Get
                    Return Me.columnvaFloatIndex
                End Get
            End Property
            
            ''' <summary>
            ''' iFrecuency is passed as an Integer by the Add overload, in the same way as Basis,
            ''' StockCycle and iMaxContractLimit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iFrecuencyColumn() As DataColumn
                Get
                    Return Me.columniFrecuency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFloatCurrencyColumn() As DataColumn
                Get
                    Return Me.columnqFloatCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BasisColumn() As DataColumn
                Get
                    Return Me.columnBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyPairColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyPair
                End Get
            End Property
            
            ''' <summary>
            ''' iCalcMethod is passed as a Short (range -32768 to 32767). With Option Strict Off, a
            ''' caller that passes an Integer such as 40000 gets an implicit narrowing that throws
            ''' OverflowException before the row is built.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iCalcMethodColumn() As DataColumn
                Get
                    Return Me.columniCalcMethod
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFLinkColumn() As DataColumn
                Get
                    Return Me.columnqUTFLink
                End Get
            End Property
            
            ''' <summary>
            ''' GuaranteedEndDate and IssueDate, like MaturityDate and KeyInDate, are Date
            ''' parameters of the Add overload, so they carry a value on every row added that way.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property GuaranteedEndDateColumn() As DataColumn
                Get
                    Return Me.columnGuaranteedEndDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssueDateColumn() As DataColumn
                Get
                    Return Me.columnIssueDate
                End Get
            End Property
            
            ''' <summary>
            ''' iTotalObsPeriod, like iCalcMethod, qKLSESector, Inactive and the flag columns, is
            ''' passed as a Short and has the same narrowing limits.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property iTotalObsPeriodColumn() As DataColumn
                Get
                    Return Me.columniTotalObsPeriod
                End Get
            End Property
            
            ''' <summary>
            ''' DerDescription is the last of the 61 values in the Add overload's array and the last
            ''' name bound by InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerDescriptionColumn() As DataColumn
                Get
                    Return Me.columnDerDescription
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows. This includes rows marked Deleted but not yet accepted,
            ''' because Delete leaves a row in the collection until AcceptChanges. Browsable(false)
            ''' hides the property from designer property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Rows(index) throws IndexOutOfRangeException for an index outside 0 to Count - 1. The
            ''' CType then casts the plain DataRow to the typed row class, so a row of another class
            ''' would throw InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvaaDerSecurityPDFSelectRow
                Get
                    Return CType(Me.Rows(index),pvaaDerSecurityPDFSelectRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events form before-and-after pairs for changes and for deletions, and all
            ''' four use one delegate type, so one handler method can serve any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaDerSecurityPDFSelectRowChanging As pvaaDerSecurityPDFSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaDerSecurityPDFSelectRowChanged As pvaaDerSecurityPDFSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaDerSecurityPDFSelectRowDeleting As pvaaDerSecurityPDFSelectRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaDerSecurityPDFSelectRowDeleted As pvaaDerSecurityPDFSelectRowChangeEventHandler
            
            ''' <summary>
            ''' Adds an already built row. DataRowCollection.Add throws if the row belongs to
            ''' another table or is already in this one, and throws ConstraintException if the row
            ''' breaks a unique or key constraint.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvaaDerSecurityPDFSelectRow(ByVal row As pvaaDerSecurityPDFSelectRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, returning the added row so the caller can
            ''' keep a typed reference to it. Each parameter maps to one column by position, not by
            ''' name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow makes a detached row that follows this table's schema and holds the
                ' columns' default values. It is not in Rows yet, so filling it raises no change
                ' events.
                Dim rowpvaaDerSecurityPDFSelectRow As pvaaDerSecurityPDFSelectRow = CType(Me.NewRow,pvaaDerSecurityPDFSelectRow)
                ' The 61 values are listed in the same order as the names in InitVars. ItemArray
                ' assigns by position, so this order must match the column order in Columns. If
                ' two same-typed columns such as qBndLink and qCshLink were swapped, the values
                ' would land in the wrong columns and nothing would throw.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType, ValMethod, IssuedSize, qIssuerCode, qKLSESector, qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate, KeyInBy, RebatableFlag, RebateFeeRate, IDSource, qDerType, qCPCode, Exchange, MaturityDate, fPriceMultiple, iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee, iMaxContractLimit, vaOptType_PutCall, vaOptType_AE, fStrikePrice, vaLinkedAsset, fIntRate, dtLCD, dtNCD, qCurrencyCode, DerTypeDesc, vaFloatIndex, iFrecuency, qFloatCurrency, Basis, qCurrencyPair, iCalcMethod, qCommAssetClass, qUTFLink, GuaranteedEndDate, IssueDate, iTotalObsPeriod, DerDescription}
                ' ItemArray converts each value to its column's type. A value that cannot be
                ' converted, or an array longer than the column count, throws here, and nothing is
                ' added to the table.
                rowpvaaDerSecurityPDFSelectRow.ItemArray = columnValuesArray
                ' The row is added only after every value is set, so constraints are checked once,
                ' against the complete row. A duplicate key throws here and leaves the table
                ' without the row.
                Me.Rows.Add(rowpvaaDerSecurityPDFSelectRow)
                ' The returned row is the same object now held in Rows, so edits through it change
                ' the table and raise the row events.
                Return rowpvaaDerSecurityPDFSelectRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the table's primary key, passing qStockCode as its only value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCode(ByVal qStockCode As String) As pvaaDerSecurityPDFSelectRow
                ' Rows.Find throws MissingPrimaryKeyException if the table has no primary key, and
                ' ArgumentException if the key has more than one column. If no row matches, Find
                ' returns Nothing and CType passes Nothing through, so FindByqStockCode with an
                ' unknown code returns Nothing rather than throwing.
                Return CType(Me.Rows.Find(New Object() {qStockCode}),pvaaDerSecurityPDFSelectRow)
            End Function
            
            ''' <summary>
            ''' DataTable.Clone copies the schema, constraints included, but no rows. It makes the
            ''' new table through CreateInstance, which is why the cast below to this class
            ''' succeeds.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As pvaaDerSecurityPDFSelectDataTable = CType(MyBase.Clone,pvaaDerSecurityPDFSelectDataTable)
                ' Rebinds the cached column fields on the copy. Without this call, the copy's
                ' column properties would not point at the copy's own DataColumn objects.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy call this to make the new table. Without this override they
            ''' would produce a plain DataTable, and the cast in Clone would throw
            ''' InvalidCastException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New pvaaDerSecurityPDFSelectDataTable()
            End Function
            
            ''' <summary>
            ''' Caches each DataColumn in its field by looking it up in Columns by name. The column
            ''' properties depend on this, so it must run after the columns exist and again whenever
            ''' the column set is rebuilt, as Clone does.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns(name) returns Nothing, without throwing, when no column has that name.
                ' If a column in the schema is renamed, this lookup and its property quietly yield
                ' Nothing until the string here changes to match.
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
                ' This is the last of 61 lookups, one for each value in the Add overload, in the
                ' same order.
                Me.columnDerDescription = MyBase.Columns("DerDescription")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
