' Holds one table of the dsCALSAVOTran DataSet: security records keyed by qStockCode, with
' strongly typed access layered over the plain DataTable API. InitVars looks each column up by
' name in the base Columns collection and caches it in a field, and the ...Column properties hand
' back those cached objects without another lookup. Rows enter through either Add overload, both
' of which end in Rows.Add, and are read back through the zero-based Item indexer or through
' FindByqStockCode. Clone copies the schema and re-runs InitVars so the copy's column fields point
' at its own columns. Every cached column field stays Nothing until InitVars has run against a
' table that already holds a column of that name.
Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits DataSet
        
        Partial Public Class tbl_aaDORDAVIOSecurityCALSAVOAllDataTable
            Inherits TypedTableBase(Of tbl_aaDORDAVIOSecurityCALSAVOAllRow)
            
            ''' <summary>
            ''' Every ...Column property in this class works the same way: it returns the field
            ''' InitVars filled instead of searching Columns. It yields Nothing if InitVars has not
            ''' run yet, or if Columns had no column named qBndLink when it did.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBndLinkColumn() As DataColumn
                Get
                    ' Because the field holds the DataColumn object itself, renaming that column
                    ' after InitVars still returns the same object.
                    Return Me.columnqBndLink
                End Get
            End Property
            
            ''' <summary>
            ''' The Add overload fills the link columns by position: qBndLink goes in at index 2,
            ''' qCshLink at index 3 and qDerLink at index 4, after qStockCode and qEqtLink.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCshLinkColumn() As DataColumn
                Get
                    Return Me.columnqCshLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qDerLinkColumn() As DataColumn
                Get
                    Return Me.columnqDerLink
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ISINCodeColumn() As DataColumn
                Get
                    ' ISINCode is the sixth value in the Add overload's value array, so it lands
                    ' in column index 5.
                    Return Me.columnISINCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetClassColumn() As DataColumn
                Get
                    Return Me.columnqAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ComplianceAssetClassColumn() As DataColumn
                Get
                    Return Me.columnComplianceAssetClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductTypeColumn() As DataColumn
                Get
                    Return Me.columnqProductType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IssuedSizeColumn() As DataColumn
                Get
                    ' The Add overload takes IssuedSize as Double, the only Double among its
                    ' parameters, and places it at index 11 of the value array.
                    Return Me.columnIssuedSize
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIssuerCodeColumn() As DataColumn
                Get
                    Return Me.columnqIssuerCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qKLSESectorColumn() As DataColumn
                Get
                    ' The Add overload takes qKLSESector and qIntSector as Short. In VB an
                    ' implicit narrowing from a larger integer above 32767 raises
                    ' OverflowException at the call, before any row is built.
                    Return Me.columnqKLSESector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qIntSectorColumn() As DataColumn
                Get
                    Return Me.columnqIntSector
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
                Get
                    Return Me.columnqAssetAccType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCurrencyColumn() As DataColumn
                Get
                    Return Me.columnStockCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCountryIDColumn() As DataColumn
                Get
                    Return Me.columnqCountryID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property InactiveColumn() As DataColumn
                Get
                    ' Inactive is passed to the Add overload as Short, not Boolean. Converting
                    ' True to Short in VB gives -1, not 1, so callers passing Boolean values store
                    ' -1 for True.
                    Return Me.columnInactive
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockCycleColumn() As DataColumn
                Get
                    ' StockCycle and LowCostMV are Integer parameters of the Add overload, at
                    ' indexes 19 and 20. A caller that passes Nothing gets 0 stored, not a null.
                    Return Me.columnStockCycle
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LowCostMVColumn() As DataColumn
                Get
                    Return Me.columnLowCostMV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ListedFlagColumn() As DataColumn
                Get
                    ' ListedFlag follows the same Short convention as Inactive, so True passed
                    ' through VB conversion arrives as -1.
                    Return Me.columnListedFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamicFlagColumn() As DataColumn
                Get
                    ' IslamicFlag is also Short in the Add overload, at index 22, unlike
                    ' RebatableFlag, which is Boolean.
                    Return Me.columnIslamicFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    ' KeyInDate is a Date value type in the Add overload. Passing Nothing stores
                    ' Date's minimum value rather than leaving the column empty.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebatableFlagColumn() As DataColumn
                Get
                    ' RebatableFlag is the only Boolean parameter of the Add overload. It sits at
                    ' index 25, between KeyInBy and RebateFeeRate.
                    Return Me.columnRebatableFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RebateFeeRateColumn() As DataColumn
                Get
                    ' The Add overload takes RebateFeeRate as Decimal, at index 26. This keeps
                    ' exact decimal digits, unlike the Double used for IssuedSize.
                    Return Me.columnRebateFeeRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IDSourceColumn() As DataColumn
                Get
                    ' IDSource is an Integer at index 27. TypeInvt through EqtCustAdd3 follow it
                    ' as strings at indexes 28 to 37.
                    Return Me.columnIDSource
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TypeInvtColumn() As DataColumn
                Get
                    Return Me.columnTypeInvt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SG1Column() As DataColumn
                Get
                    Return Me.columnSG1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EQTBetaColumn() As DataColumn
                Get
                    Return Me.columnEQTBeta
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FormAClassColumn() As DataColumn
                Get
                    Return Me.columnFormAClass
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RiskFactorColumn() As DataColumn
                Get
                    Return Me.columnRiskFactor
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LOAdmitedAssetColumn() As DataColumn
                Get
                    Return Me.columnLOAdmitedAsset
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAddDescColumn() As DataColumn
                Get
                    Return Me.columnEqtCustAddDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAdd1Column() As DataColumn
                Get
                    ' The three EqtCustAdd columns are separate string values at indexes 35, 36
                    ' and 37. Passing Nothing for one leaves that column at its default instead of
                    ' writing an empty string.
                    Return Me.columnEqtCustAdd1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAdd2Column() As DataColumn
                Get
                    Return Me.columnEqtCustAdd2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EqtCustAdd3Column() As DataColumn
                Get
                    Return Me.columnEqtCustAdd3
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) keeps this property out of design-time property grids.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges runs, so after
                    ' deleting 2 of 10 rows Count still reports 10.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_aaDORDAVIOSecurityCALSAVOAllRow
                Get
                    ' The index runs from 0 to Count - 1; outside that range Rows raises
                    ' IndexOutOfRangeException. The cast assumes the stored row is of the typed
                    ' row class.
                    Return CType(Me.Rows(index),tbl_aaDORDAVIOSecurityCALSAVOAllRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events cover the changing, changed, deleting and deleted stages of a row.
            ''' They all share one handler delegate type, so a single handler method can subscribe
            ''' to any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tbl_aaDORDAVIOSecurityCALSAVOAllRowChanging As tbl_aaDORDAVIOSecurityCALSAVOAllRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tbl_aaDORDAVIOSecurityCALSAVOAllRowChanged As tbl_aaDORDAVIOSecurityCALSAVOAllRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tbl_aaDORDAVIOSecurityCALSAVOAllRowDeleting As tbl_aaDORDAVIOSecurityCALSAVOAllRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event tbl_aaDORDAVIOSecurityCALSAVOAllRowDeleted As tbl_aaDORDAVIOSecurityCALSAVOAllRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addtbl_aaDORDAVIOSecurityCALSAVOAllRow(ByVal row As tbl_aaDORDAVIOSecurityCALSAVOAllRow)
                ' Rows.Add raises ArgumentException if the row already belongs to this or another
                ' table. It raises ConstraintException if the row breaks a constraint such as a
                ' duplicate key. On success the row's state becomes Added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and stores a row in one call. The parameter order must follow the table's
            ''' column order, because the values are copied by position, not by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addtbl_aaDORDAVIOSecurityCALSAVOAllRow( _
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
                        ByVal TypeInvt As String,  _
                        ByVal SG1 As String,  _
                        ByVal EQTBeta As String,  _
                        ByVal FormAClass As String,  _
                        ByVal RiskFactor As String,  _
                        ByVal LOAdmitedAsset As String,  _
                        ByVal EqtCustAddDesc As String,  _
                        ByVal EqtCustAdd1 As String,  _
                        ByVal EqtCustAdd2 As String,  _
                        ByVal EqtCustAdd3 As String) As tbl_aaDORDAVIOSecurityCALSAVOAllRow
                ' NewRow returns a detached row carrying this table's schema and column defaults.
                ' It is not part of Rows until the Add below.
                Dim rowtbl_aaDORDAVIOSecurityCALSAVOAllRow As tbl_aaDORDAVIOSecurityCALSAVOAllRow = CType(Me.NewRow,tbl_aaDORDAVIOSecurityCALSAVOAllRow)
                ' Element i of this array goes to column i. For example, IssuedSize is the twelfth
                ' argument, so it fills index 11. Value-type parameters such as Short, Integer,
                ' Double, Boolean and Date can never be Nothing here: a VB caller passing Nothing
                ' supplies 0, False or the minimum Date. String parameters passed as Nothing do
                ' stay Nothing.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType, IssuedSize, qIssuerCode, qKLSESector, qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate, KeyInBy, RebatableFlag, RebateFeeRate, IDSource, TypeInvt, SG1, EQTBeta, FormAClass, RiskFactor, LOAdmitedAsset, EqtCustAddDesc, EqtCustAdd1, EqtCustAdd2, EqtCustAdd3}
                ' Setting ItemArray treats a Nothing element as "no value given", so that column
                ' keeps its default. An array longer than the column count, or a value the column
                ' cannot convert, raises ArgumentException. Both happen before Rows.Add, so the
                ' table itself is unchanged.
                rowtbl_aaDORDAVIOSecurityCALSAVOAllRow.ItemArray = columnValuesArray
                ' If qStockCode is the table's primary key, as FindByqStockCode requires, a second
                ' row with the same qStockCode makes this raise ConstraintException, and the row
                ' is not stored.
                Me.Rows.Add(rowtbl_aaDORDAVIOSecurityCALSAVOAllRow)
                ' The returned object is the stored row itself, so later edits through it change
                ' the table's data and mark the row Modified after AcceptChanges.
                Return rowtbl_aaDORDAVIOSecurityCALSAVOAllRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCode(ByVal qStockCode As String) As tbl_aaDORDAVIOSecurityCALSAVOAllRow
                ' Rows.Find raises MissingPrimaryKeyException if the table has no primary key, and
                ' ArgumentException if the key has more than the single column given here. It
                ' returns Nothing when no row matches. String matching follows the table's
                ' CaseSensitive setting: with False, "abc" finds a row keyed "ABC".
                Return CType(Me.Rows.Find(New Object() {qStockCode}),tbl_aaDORDAVIOSecurityCALSAVOAllRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies structure, meaning columns and constraints, but no rows.
                ' It creates the copy through CreateInstance below, which is why the cast to this
                ' class succeeds.
                Dim cln As tbl_aaDORDAVIOSecurityCALSAVOAllDataTable = CType(MyBase.Clone,tbl_aaDORDAVIOSecurityCALSAVOAllDataTable)
                ' Without this call, the clone's cached column fields would not refer to the
                ' clone's own DataColumn objects, and its ...Column properties would not match its
                ' schema.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Returning this class instead of a plain DataTable lets base Clone and Copy
                ' produce objects that can be cast back to the typed table.
                Return New tbl_aaDORDAVIOSecurityCALSAVOAllDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer on Columns matches names case-insensitively when no two
                ' columns differ only by case. It returns Nothing for an unknown name rather than
                ' raising, so a misspelt name here fails silently and surfaces later as a Nothing
                ' column.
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
                Me.columnTypeInvt = MyBase.Columns("TypeInvt")
                Me.columnSG1 = MyBase.Columns("SG1")
                Me.columnEQTBeta = MyBase.Columns("EQTBeta")
                Me.columnFormAClass = MyBase.Columns("FormAClass")
                Me.columnRiskFactor = MyBase.Columns("RiskFactor")
                Me.columnLOAdmitedAsset = MyBase.Columns("LOAdmitedAsset")
                Me.columnEqtCustAddDesc = MyBase.Columns("EqtCustAddDesc")
                Me.columnEqtCustAdd1 = MyBase.Columns("EqtCustAdd1")
                Me.columnEqtCustAdd2 = MyBase.Columns("EqtCustAdd2")
                ' Each assignment here is independent, so their order does not matter. That
                ' differs from the value array in the Add overload, where every position must line
                ' up with the column order.
                Me.columnEqtCustAdd3 = MyBase.Columns("EqtCustAdd3")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
