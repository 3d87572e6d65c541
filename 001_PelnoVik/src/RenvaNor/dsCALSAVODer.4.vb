' Describes one table of rows for securities and derivatives inside the dsCALSAVODer DataSet, with
' typed access to its columns and rows. Each column property returns a DataColumn reference that
' InitVars caches by looking the column up by name, so those properties are only useful after
' InitVars has run against the table's current Columns collection. Rows enter either as prebuilt
' rows or through the long Add overload, which fills all 61 values by position. FindByqStockCode
' looks rows up by key, and Clone and CreateInstance make copies that remain this typed class with
' their own column bindings.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace RenvaNor
    
    Partial Public Class dsCALSAVODer
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvaaDerSecurityPDFSelectDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvaaDerSecurityPDFSelectRow)
            
            ''' <summary>
            ''' All the column properties from here to DerDescriptionColumn follow one pattern. Each
            ''' hands back a field that InitVars filled, so the value is Nothing until InitVars
            ''' runs, and also when the table has no column of that name. Code that reads a row
            ''' value through one of these properties must therefore run after the schema is in
            ''' place.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property mnSpreadDepColumn() As Global.System.Data.DataColumn
                Get
                    ' The cached reference is returned instead of looking the column up by name
                    ' each time. A column removed or replaced after InitVars leaves this reference
                    ' pointing at the old DataColumn until InitVars runs again.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DerDescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDerDescription
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every DataRow in the Rows collection, including rows marked Deleted
                    ' that stay there until AcceptChanges. With two rows added and one deleted but
                    ' not yet accepted, this still returns 2.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvaaDerSecurityPDFSelectRow
                Get
                    ' The index runs from 0 to Count minus 1, and anything outside that range
                    ' makes DataRowCollection throw. The cast succeeds for rows this table built
                    ' through NewRow. A plain DataRow that is not this typed row class would raise
                    ' InvalidCastException here.
                    Return CType(Me.Rows(index),pvaaDerSecurityPDFSelectRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaDerSecurityPDFSelectRowChanging As pvaaDerSecurityPDFSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaDerSecurityPDFSelectRowChanged As pvaaDerSecurityPDFSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaDerSecurityPDFSelectRowDeleting As pvaaDerSecurityPDFSelectRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvaaDerSecurityPDFSelectRowDeleted As pvaaDerSecurityPDFSelectRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvaaDerSecurityPDFSelectRow(ByVal row As pvaaDerSecurityPDFSelectRow)
                ' The row must come from this table's NewRow and must not already belong to a
                ' table. Otherwise Rows.Add throws ArgumentException. If it succeeds, the row is
                ' attached in the Added state and any unique or primary-key constraint is checked
                ' at that moment.
                Me.Rows.Add(row)
            End Sub
            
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
                ' NewRow gives a detached row that already has this table's schema and column
                ' defaults. The row is not in Rows yet, so if filling it below fails, the table is
                ' left unchanged.
                Dim rowpvaaDerSecurityPDFSelectRow As pvaaDerSecurityPDFSelectRow = CType(Me.NewRow,pvaaDerSecurityPDFSelectRow)
                ' The array order is the only thing that links each argument to its column,
                ' because ItemArray assigns by position and not by name. The 61 entries follow the
                ' same sequence as the 61 names bound in InitVars. For example, the 13th value,
                ' IssuedSize, lands in the 13th column, and the 46th, dtLCD, lands in the 46th. If
                ' the parameters or the table's columns are reordered without changing this list
                ' to match, values go into the wrong columns or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {qStockCode, qEqtLink, qBndLink, qCshLink, qDerLink, ISINCode, qAssetClass, ComplianceAssetClass, StockName, Description, qProductType, ValMethod, IssuedSize, qIssuerCode, qKLSESector, qIntSector, qAssetAccType, StockCurrency, qCountryID, Inactive, StockCycle, LowCostMV, ListedFlag, IslamicFlag, KeyInDate, KeyInBy, RebatableFlag, RebateFeeRate, IDSource, qDerType, qCPCode, Exchange, MaturityDate, fPriceMultiple, iContractMultiple, mnSpotMthDep, mnBackMthDep, mnSpreadDep, mnClearingFee, iMaxContractLimit, vaOptType_PutCall, vaOptType_AE, fStrikePrice, vaLinkedAsset, fIntRate, dtLCD, dtNCD, qCurrencyCode, DerTypeDesc, vaFloatIndex, iFrecuency, qFloatCurrency, Basis, qCurrencyPair, iCalcMethod, qCommAssetClass, qUTFLink, GuaranteedEndDate, IssueDate, iTotalObsPeriod, DerDescription}
                ' Setting ItemArray converts each value to its column's type and throws
                ' ArgumentException if a value cannot be converted. It also throws if the array is
                ' longer than the column collection. A String argument passed as Nothing counts as
                ' no value, so that column keeps its default. The Date, numeric and Boolean
                ' parameters cannot carry Nothing this way, so DBNull cannot be stored through
                ' this overload for those columns.
                rowpvaaDerSecurityPDFSelectRow.ItemArray = columnValuesArray
                ' Adding is the last step, so constraint checks see a fully populated row. A
                ' duplicate key value under a unique or primary-key constraint raises
                ' ConstraintException here, and the row then stays detached.
                Me.Rows.Add(rowpvaaDerSecurityPDFSelectRow)
                ' Returns the same row object that was just attached, so the caller can edit it
                ' further. Those edits apply to the row in this table, not to a copy.
                Return rowpvaaDerSecurityPDFSelectRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqStockCode(ByVal qStockCode As String) As pvaaDerSecurityPDFSelectRow
                ' Rows.Find searches by the table's primary key. It throws
                ' MissingPrimaryKeyException when no primary key is set, and it returns Nothing
                ' when no row matches. The one-element array fits a key made of a single column
                ' only. The qStockCode argument is compared against whatever column that key
                ' holds, and with a two-column key the call would fail for lack of key values.
                Return CType(Me.Rows.Find(New Object() {qStockCode}),pvaaDerSecurityPDFSelectRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema, meaning columns and constraints, but no rows.
                ' It builds the new instance through CreateInstance, which is why the result can
                ' be cast to this class.
                Dim cln As pvaaDerSecurityPDFSelectDataTable = CType(MyBase.Clone,pvaaDerSecurityPDFSelectDataTable)
                ' The copy has its own DataColumn objects, so its cached column fields must be
                ' bound again by name. Without this call, the copy's column properties would not
                ' refer to the copy's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable copying operations call this to obtain an empty instance of the right
                ' type. Returning the typed class keeps Clone's cast valid and keeps the copy's
                ' rows typed as this table's rows.
                Return New pvaaDerSecurityPDFSelectDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name through DataColumnCollection, which returns Nothing
                ' rather than throwing when a name is absent. A renamed or missing column
                ' therefore shows up later as a Nothing column property, not as an error here.
                ' Because the method is Friend, code elsewhere in the assembly can call it again
                ' after the schema changes, as Clone does for its copy.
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
                ' This is the 61st and last binding, matching the last position in the Add
                ' overload's value array. A column added to the table needs a line here and a
                ' matching position in that array. Otherwise the two orders drift apart.
                Me.columnDerDescription = MyBase.Columns("DerDescription")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
