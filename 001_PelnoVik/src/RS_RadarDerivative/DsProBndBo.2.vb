' Defines a 36-column typed table of per-holding report records: identifiers, descriptions,
' month-to-date and year-to-date amounts, purchase and maturity dates, yield, coupon, price,
' rating, sector, cost and market-value figures. InitClass builds the columns with their types and
' limits, and keeps each column object in a field. InitVars re-reads those fields by column name,
' and Clone relies on it so that a copied table uses its own columns. Rows are typed because
' NewRow goes through NewRowFromBuilder. The two Add overloads and the remove method edit the Rows
' collection. The four row events are passed on as typed events.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarDerivative
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn object for one column. InitClass assigns all
            ''' of them when it creates the schema, and InitVars reassigns them by name. The *Column
            ''' properties hand these exact objects out, so callers can index rows by column object
            ''' instead of by string.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            Private columnInvType As DataColumn
            
            Private columnBondDesc As DataColumn
            
            Private columnIslamic As DataColumn
            
            Private columnAssetClass As DataColumn
            
            Private columnMTDUnrealisedGnL As DataColumn
            
            Private columnMTDUnrealisedFxGnL As DataColumn
            
            Private columnMTDUnrealisedAmortAccre As DataColumn
            
            Private columnMTDAccruedInterest As DataColumn
            
            Private columnMTDECL As DataColumn
            
            Private columnMTDRealisedGnL As DataColumn
            
            Private columnMTDRealisedFXGnL As DataColumn
            
            Private columnMTDRealisedAmortAccre As DataColumn
            
            Private columnMTDRealisedAccInt As DataColumn
            
            Private columnYTDUnrealisedAmortAccre As DataColumn
            
            Private columnYTDAccruedInterest As DataColumn
            
            ''' <summary>
            ''' PurchaseDate is a Date column that allows DBNull. MaturityDate is also a Date
            ''' column, but it is declared non-nullable further down.
            ''' </summary>
            Private columnPurchaseDate As DataColumn
            
            Private columnPurchaseYTM As DataColumn
            
            Private columnCoupon As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnRating As DataColumn
            
            Private columnRatingAgency As DataColumn
            
            Private columnSectorName As DataColumn
            
            Private columnACCDesc As DataColumn
            
            Private columnUnitFaceValue As DataColumn
            
            Private columnCostSC As DataColumn
            
            Private columnCostFC As DataColumn
            
            Private columnAmortAccreation As DataColumn
            
            Private columnUnrealisedGainsExchg As DataColumn
            
            Private columnUnrealisedGainsStock As DataColumn
            
            Private columnLastMarketValue As DataColumn
            
            Private columnAccruedInterest As DataColumn
            
            Private columnLastYearAccrInt As DataColumn
            
            ''' <summary>
            ''' MaturityDate is the last field and the last column. The Add overload's parameter
            ''' list and value array end with it in the same position.
            ''' </summary>
            Private columnMaturityDate As DataColumn
            
            ''' <summary>
            ''' Returns the cached column object. After InitVars runs against a table that has no
            ''' column of this name, the result is Nothing, not an exception.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property LastYearAccrIntColumn() As DataColumn
                Get
                    Return Me.columnLastYearAccrInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows. This includes rows marked Deleted that have not yet been
            ''' accepted, so it can be higher than the number of live rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the untyped row at the index to the typed row class. The cast holds because
            ''' this table creates its rows through NewRowFromBuilder. An index outside 0 to Count-1
            ''' fails in the Rows indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RPTMSTTRNDetailsRow
                Get
                    Return CType(Me.Rows(index),sp_RPTMSTTRNDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the matching On* overrides below. Each
            ''' one fires after the base DataTable event for the same change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowChanging As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowChanged As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowDeleting As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowDeleted As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that was built with Newsp_RPTMSTTRNDetailsRow and then filled in. The
            ''' Rows collection rejects a row created by another table or one already added, and it
            ''' checks the non-null and length limits here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. The parameters follow the column order
            ''' exactly. Every numeric and date argument is a value type, so this overload cannot
            ''' set those columns to DBNull; to leave one null, use Newsp_RPTMSTTRNDetailsRow and
            ''' the single-row Add instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addsp_RPTMSTTRNDetailsRow( _
                        ByVal qMasterID As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal InvType As String,  _
                        ByVal BondDesc As String,  _
                        ByVal Islamic As Integer,  _
                        ByVal AssetClass As String,  _
                        ByVal MTDUnrealisedGnL As Decimal,  _
                        ByVal MTDUnrealisedFxGnL As Decimal,  _
                        ByVal MTDUnrealisedAmortAccre As Decimal,  _
                        ByVal MTDAccruedInterest As Decimal,  _
                        ByVal MTDECL As Decimal,  _
                        ByVal MTDRealisedGnL As Decimal,  _
                        ByVal MTDRealisedFXGnL As Decimal,  _
                        ByVal MTDRealisedAmortAccre As Decimal,  _
                        ByVal MTDRealisedAccInt As Decimal,  _
                        ByVal YTDUnrealisedAmortAccre As Decimal,  _
                        ByVal YTDAccruedInterest As Decimal,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal Coupon As Double,  _
                        ByVal PriceCurr As Double,  _
                        ByVal Rating As String,  _
                        ByVal RatingAgency As String,  _
                        ByVal SectorName As String,  _
                        ByVal ACCDesc As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal AmortAccreation As Decimal,  _
                        ByVal UnrealisedGainsExchg As Decimal,  _
                        ByVal UnrealisedGainsStock As Decimal,  _
                        ByVal LastMarketValue As Decimal,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal LastYearAccrInt As Decimal,  _
                        ByVal MaturityDate As Date) As sp_RPTMSTTRNDetailsRow
                ' NewRow produces a detached row through NewRowFromBuilder, which is why the cast
                ' to the typed row succeeds. The row is not yet in Rows.
                Dim rowsp_RPTMSTTRNDetailsRow As sp_RPTMSTTRNDetailsRow = CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
                ' Array position i is written to column i. The list has 36 entries in the same
                ' order as the columns InitClass adds, so inserting or reordering a column means
                ' changing this array, the parameter list and InitClass together.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, InvType, BondDesc, Islamic, AssetClass, MTDUnrealisedGnL, MTDUnrealisedFxGnL, MTDUnrealisedAmortAccre, MTDAccruedInterest, MTDECL, MTDRealisedGnL, MTDRealisedFXGnL, MTDRealisedAmortAccre, MTDRealisedAccInt, YTDUnrealisedAmortAccre, YTDAccruedInterest, PurchaseDate, PurchaseYTM, Coupon, PriceCurr, Rating, RatingAgency, SectorName, ACCDesc, UnitFaceValue, CostSC, CostFC, AmortAccreation, UnrealisedGainsExchg, UnrealisedGainsStock, LastMarketValue, AccruedInterest, LastYearAccrInt, MaturityDate}
                ' The values are written while the row is still detached. Columns marked ReadOnly,
                ' such as MTDECL or PurchaseYTM, accept values only before the row joins the
                ' table. Assigning after the Add would throw for those columns.
                rowsp_RPTMSTTRNDetailsRow.ItemArray = columnValuesArray
                ' Adding checks the AllowDBNull and MaxLength rules and raises the change events.
                ' If a check fails, the row stays detached and the caller gets the exception.
                Me.Rows.Add(rowsp_RPTMSTTRNDetailsRow)
                ' The caller gets back the same row object, which is now attached and in the Added
                ' state.
                Return rowsp_RPTMSTTRNDetailsRow
            End Function
            
            ''' <summary>
            ''' Copies the schema without rows into a new instance of this class. The base Clone
            ''' builds that instance by calling CreateInstance below.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base copy has fresh DataColumn objects belonging to the clone. Until
                ' InitVars runs, the clone's fields do not point at those columns.
                Dim cln As sp_RPTMSTTRNDetailsDataTable = CType(MyBase.Clone,sp_RPTMSTTRNDetailsDataTable)
                ' Rebinds the clone's column fields by name, so that its *Column properties and
                ' typed row accessors use the clone's own columns and not the source table's.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs an empty table of the same kind, for
                ' example in Clone. Returning this subclass keeps typed rows and events on the
                ' copy.
                Return New sp_RPTMSTTRNDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each existing column by name and stores it in its field. Nothing is created
            ''' here, so it is only meaningful once the columns exist, for example after a schema
            ''' copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                ' The string lookup in Columns returns Nothing for an unknown name, so a renamed
                ' or missing column leaves its field empty and does not raise an error.
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnInvType = MyBase.Columns("InvType")
                Me.columnBondDesc = MyBase.Columns("BondDesc")
                Me.columnIslamic = MyBase.Columns("Islamic")
                Me.columnAssetClass = MyBase.Columns("AssetClass")
                Me.columnMTDUnrealisedGnL = MyBase.Columns("MTDUnrealisedGnL")
                Me.columnMTDUnrealisedFxGnL = MyBase.Columns("MTDUnrealisedFxGnL")
                Me.columnMTDUnrealisedAmortAccre = MyBase.Columns("MTDUnrealisedAmortAccre")
                Me.columnMTDAccruedInterest = MyBase.Columns("MTDAccruedInterest")
                Me.columnMTDECL = MyBase.Columns("MTDECL")
                Me.columnMTDRealisedGnL = MyBase.Columns("MTDRealisedGnL")
                Me.columnMTDRealisedFXGnL = MyBase.Columns("MTDRealisedFXGnL")
                Me.columnMTDRealisedAmortAccre = MyBase.Columns("MTDRealisedAmortAccre")
                Me.columnMTDRealisedAccInt = MyBase.Columns("MTDRealisedAccInt")
                Me.columnYTDUnrealisedAmortAccre = MyBase.Columns("YTDUnrealisedAmortAccre")
                Me.columnYTDAccruedInterest = MyBase.Columns("YTDAccruedInterest")
                Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
                Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
                Me.columnCoupon = MyBase.Columns("Coupon")
                Me.columnPriceCurr = MyBase.Columns("PriceCurr")
                Me.columnRating = MyBase.Columns("Rating")
                Me.columnRatingAgency = MyBase.Columns("RatingAgency")
                Me.columnSectorName = MyBase.Columns("SectorName")
                Me.columnACCDesc = MyBase.Columns("ACCDesc")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
                Me.columnLastYearAccrInt = MyBase.Columns("LastYearAccrInt")
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in a fixed order, and that order sets the ItemArray positions
                ' used by the Add overload. The string name given to each column is the key
                ' InitVars later uses to find it.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnInvType = New DataColumn("InvType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvType)
                Me.columnBondDesc = New DataColumn("BondDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBondDesc)
                ' Islamic is stored as an Integer, not a Boolean, and it is declared non-nullable
                ' below. Any integer value is accepted.
                Me.columnIslamic = New DataColumn("Islamic", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamic)
                Me.columnAssetClass = New DataColumn("AssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAssetClass)
                ' The money amounts here and further down use Decimal. This avoids the binary
                ' rounding error that Double would bring to currency sums.
                Me.columnMTDUnrealisedGnL = New DataColumn("MTDUnrealisedGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedGnL)
                Me.columnMTDUnrealisedFxGnL = New DataColumn("MTDUnrealisedFxGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedFxGnL)
                Me.columnMTDUnrealisedAmortAccre = New DataColumn("MTDUnrealisedAmortAccre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedAmortAccre)
                Me.columnMTDAccruedInterest = New DataColumn("MTDAccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDAccruedInterest)
                Me.columnMTDECL = New DataColumn("MTDECL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDECL)
                Me.columnMTDRealisedGnL = New DataColumn("MTDRealisedGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedGnL)
                Me.columnMTDRealisedFXGnL = New DataColumn("MTDRealisedFXGnL", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedFXGnL)
                Me.columnMTDRealisedAmortAccre = New DataColumn("MTDRealisedAmortAccre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedAmortAccre)
                Me.columnMTDRealisedAccInt = New DataColumn("MTDRealisedAccInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedAccInt)
                Me.columnYTDUnrealisedAmortAccre = New DataColumn("YTDUnrealisedAmortAccre", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYTDUnrealisedAmortAccre)
                Me.columnYTDAccruedInterest = New DataColumn("YTDAccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYTDAccruedInterest)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                ' PurchaseYTM, Coupon and PriceCurr are Double columns. They hold rates and
                ' prices, unlike the Decimal amount columns around them.
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnCoupon = New DataColumn("Coupon", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCoupon)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnRating = New DataColumn("Rating", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRating)
                Me.columnRatingAgency = New DataColumn("RatingAgency", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatingAgency)
                Me.columnSectorName = New DataColumn("SectorName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSectorName)
                Me.columnACCDesc = New DataColumn("ACCDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCDesc)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnLastYearAccrInt = New DataColumn("LastYearAccrInt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastYearAccrInt)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' The five columns qMasterID, qFundCode, qStockCode, Islamic and MaturityDate
                ' reject DBNull. A row missing any of them is refused when it is added to the
                ' table.
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength caps string length in characters. For example, a 16-character
                ' qFundCode is rejected because the limit on the next line is 15.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' ReadOnly columns can be set only on detached rows. This is why the value Add
                ' overload fills ItemArray before attaching the row. After attachment, assigning
                ' to any of these columns throws.
                Me.columnInvType.ReadOnly = true
                Me.columnInvType.MaxLength = 5
                Me.columnBondDesc.ReadOnly = true
                Me.columnBondDesc.MaxLength = 50
                Me.columnIslamic.AllowDBNull = false
                Me.columnAssetClass.ReadOnly = true
                Me.columnAssetClass.MaxLength = 10
                Me.columnMTDUnrealisedGnL.ReadOnly = true
                Me.columnMTDUnrealisedFxGnL.ReadOnly = true
                Me.columnMTDUnrealisedAmortAccre.ReadOnly = true
                Me.columnMTDAccruedInterest.ReadOnly = true
                Me.columnMTDECL.ReadOnly = true
                Me.columnMTDRealisedGnL.ReadOnly = true
                Me.columnMTDRealisedFXGnL.ReadOnly = true
                Me.columnMTDRealisedAmortAccre.ReadOnly = true
                Me.columnMTDRealisedAccInt.ReadOnly = true
                Me.columnYTDUnrealisedAmortAccre.ReadOnly = true
                Me.columnYTDAccruedInterest.ReadOnly = true
                Me.columnPurchaseYTM.ReadOnly = true
                ' Rating and RatingAgency allow 10 and 5 characters. These columns are writable
                ' and nullable, unlike the read-only descriptive columns above.
                Me.columnRating.MaxLength = 10
                Me.columnRatingAgency.MaxLength = 5
                Me.columnSectorName.MaxLength = 150
                Me.columnACCDesc.MaxLength = 60
                ' LastYearAccrInt is the only late amount column marked read-only. The other
                ' amounts from UnitFaceValue through AccruedInterest remain editable after the row
                ' is attached.
                Me.columnLastYearAccrInt.ReadOnly = true
                ' MaturityDate must have a value. PurchaseDate has no such rule and may be DBNull.
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_RPTMSTTRNDetailsRow() As sp_RPTMSTTRNDetailsRow
                ' Returns a detached typed row with default or DBNull values. The row does not
                ' appear in Rows or Count until it is passed to Addsp_RPTMSTTRNDetailsRow.
                Return CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base NewRow calls this hook, so every row this table creates is the typed
                ' row class. The CType casts elsewhere in the class depend on that.
                Return New sp_RPTMSTTRNDetailsRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base DataTable, which uses it when it needs
                ' to know the row type, for example when building row arrays.
                Return GetType(sp_RPTMSTTRNDetailsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first so that ordinary RowChanged subscribers see the
                ' change before the typed event fires.
                MyBase.OnRowChanged(e)
                ' The event is raised only when at least one handler is attached, which avoids
                ' allocating an event argument object when no one is listening.
                If (Not (Me.sp_RPTMSTTRNDetailsRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowChanged(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' A handler that throws here stops the pending change, because the exception comes
                ' out of the operation that started it.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowChanging(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Fires after a row is marked Deleted. The row stays in Rows until changes are
                ' accepted, so handlers can still reach it through the event argument.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowDeleted(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before deletion with the row and its action passed on unchanged, so
                ' handlers can inspect the row while its current values are still readable.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowDeleting(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                ' Rows.Remove takes the row out of the table at once, without keeping a Deleted
                ' state. Unlike calling Delete on the row, nothing remains to record the removal
                ' for a later update.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
