' Defines the typed table for one report result set: 36 columns covering fund and stock keys,
' month-to-date and year-to-date gains, accruals, costs, ratings and dates, each reachable through
' a cached DataColumn field and a typed row class. InitClass builds the schema in a fixed column
' order, and InitVars later rebinds the cached fields by name on a copied table, which Clone
' relies on. Rows are added either whole or from 36 values placed by ordinal, and each base row
' notification is passed on as a typed event. Option Strict Off lets conversions narrow
' implicitly, while Option Explicit On still forces every variable to be declared.
Option Strict Off
Option Explicit On

Namespace RS_Setting
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Returns the cached column object rather than looking it up by name, so it is only as
            ''' current as the last InitClass or InitVars run on this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' Same cached-field pattern as the other column accessors; the column behind it is
            ''' marked read-only in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastYearAccrIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastYearAccrInt
                End Get
            End Property
            
            ''' <summary>
            ''' MaturityDate is one of the five columns that InitClass makes non-nullable, so every
            ''' row added to the table needs a date here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from property grids; the value is simply the live size
            ''' of the Rows collection, so it is 0 for an empty table.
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
            ''' The cast always succeeds for rows created by this table, because NewRowFromBuilder
            ''' produces only the typed row class; an index outside 0 to Count - 1 is rejected by
            ''' the Rows collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RPTMSTTRNDetailsRow
                Get
                    Return CType(Me.Rows(index),sp_RPTMSTTRNDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base class has raised its own untyped
            ''' RowChanging event, so untyped handlers run first.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowChanging As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged, carrying the typed row and the DataRowAction that the base
            ''' notification reported.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowChanged As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row is being deleted, after the base RowDeleting
            ''' event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowDeleting As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has gone through; the row it carries is
            ''' the typed instance that was deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowDeleted As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller already filled, usually one from
            ''' Newsp_RPTMSTTRNDetailsRow; the Rows collection rejects a row that already belongs to
            ''' a table, and the non-null and length rules from InitClass apply as it joins.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from 36 arguments whose order matches, one for one, the order in which
            ''' InitClass adds the columns; qMasterID, qFundCode and qStockCode must carry values,
            ''' because those columns do not allow nulls.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_RPTMSTTRNDetailsRow(ByVal qMasterID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal InvType As String, ByVal BondDesc As String, ByVal Islamic As Integer, ByVal AssetClass As String, ByVal MTDUnrealisedGnL As Decimal, ByVal MTDUnrealisedFxGnL As Decimal, ByVal MTDUnrealisedAmortAccre As Decimal, ByVal MTDAccruedInterest As Decimal, ByVal MTDECL As Decimal, ByVal MTDRealisedGnL As Decimal, ByVal MTDRealisedFXGnL As Decimal, ByVal MTDRealisedAmortAccre As Decimal, ByVal MTDRealisedAccInt As Decimal, ByVal YTDUnrealisedAmortAccre As Decimal, ByVal YTDAccruedInterest As Decimal, ByVal PurchaseDate As Date, ByVal PurchaseYTM As Double, ByVal Coupon As Double, ByVal PriceCurr As Double, ByVal Rating As String, ByVal RatingAgency As String, ByVal SectorName As String, ByVal ACCDesc As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal AmortAccreation As Decimal, ByVal UnrealisedGainsExchg As Decimal, ByVal UnrealisedGainsStock As Decimal, ByVal LastMarketValue As Decimal, ByVal AccruedInterest As Decimal, ByVal LastYearAccrInt As Decimal, ByVal MaturityDate As Date) As sp_RPTMSTTRNDetailsRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail;
                ' the row stays detached until it is added below.
                Dim rowsp_RPTMSTTRNDetailsRow As sp_RPTMSTTRNDetailsRow = CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
                ' Position in this array is the column ordinal, so qMasterID lands in column 0 and
                ' MaturityDate in column 35; reordering either this list or the Columns.Add calls
                ' in InitClass would put values under the wrong headings or fail on a type
                ' mismatch, such as a Date meeting a Decimal column.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, InvType, BondDesc, Islamic, AssetClass, MTDUnrealisedGnL, MTDUnrealisedFxGnL, MTDUnrealisedAmortAccre, MTDAccruedInterest, MTDECL, MTDRealisedGnL, MTDRealisedFXGnL, MTDRealisedAmortAccre, MTDRealisedAccInt, YTDUnrealisedAmortAccre, YTDAccruedInterest, PurchaseDate, PurchaseYTM, Coupon, PriceCurr, Rating, RatingAgency, SectorName, ACCDesc, UnitFaceValue, CostSC, CostFC, AmortAccreation, UnrealisedGainsExchg, UnrealisedGainsStock, LastMarketValue, AccruedInterest, LastYearAccrInt, MaturityDate}
                ' Assigning ItemArray fills all columns in one step; a string longer than its
                ' column's MaxLength, for example a 16-character fund code against the limit of
                ' 15, is rejected here.
                rowsp_RPTMSTTRNDetailsRow.ItemArray = columnValuesArray
                ' Only now does the row join the table, which raises the changing and changed
                ' events and checks the non-null columns.
                Me.Rows.Add(rowsp_RPTMSTTRNDetailsRow)
                ' The same row object is returned, so the caller can keep editing it through its
                ' typed properties.
                Return rowsp_RPTMSTTRNDetailsRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance obtained from CreateInstance,
            ''' but without the rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base returns its result as a plain DataTable, and the cast recovers the
                ' typed class that CreateInstance built.
                Dim cln As sp_RPTMSTTRNDetailsDataTable = CType(MyBase.Clone,sp_RPTMSTTRNDetailsDataTable)
                ' Rebinds the cached column fields to the copy's own columns by name, so the
                ' copy's typed accessors do not hand back columns that belong to another table.
                cln.InitVars
                ' The returned table has the same 36 columns and constraints as this one, and no
                ' rows.
                Return cln
            End Function
            
            ''' <summary>
            ''' The DataTable base calls this whenever it needs a new empty table of the same kind,
            ''' as in Clone, so copies keep the typed class instead of becoming plain DataTable
            ''' objects.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_RPTMSTTRNDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by name in the existing Columns collection instead of creating
            ''' it; if a column with that name is absent, the lookup returns Nothing and that field
            ''' is left Nothing, so a later use of its accessor finds no column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups use the exact names given in InitClass; a name changed in one place
                ' and not the other breaks the link between the field and its column.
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
            
            ''' <summary>
            ''' Creates all 36 columns, adds them in the order that defines their ordinals, and then
            ''' applies the null, read-only and length rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child element when the table
                ' is written as XML; all 36 columns here use the same mapping.
                Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnInvType = New Global.System.Data.DataColumn("InvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvType)
                Me.columnBondDesc = New Global.System.Data.DataColumn("BondDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBondDesc)
                ' Islamic is the only Integer column, and it is non-nullable, so
                ' Addsp_RPTMSTTRNDetailsRow always supplies it as a boxed number.
                Me.columnIslamic = New Global.System.Data.DataColumn("Islamic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamic)
                Me.columnAssetClass = New Global.System.Data.DataColumn("AssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAssetClass)
                Me.columnMTDUnrealisedGnL = New Global.System.Data.DataColumn("MTDUnrealisedGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedGnL)
                Me.columnMTDUnrealisedFxGnL = New Global.System.Data.DataColumn("MTDUnrealisedFxGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedFxGnL)
                Me.columnMTDUnrealisedAmortAccre = New Global.System.Data.DataColumn("MTDUnrealisedAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedAmortAccre)
                Me.columnMTDAccruedInterest = New Global.System.Data.DataColumn("MTDAccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDAccruedInterest)
                Me.columnMTDECL = New Global.System.Data.DataColumn("MTDECL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDECL)
                Me.columnMTDRealisedGnL = New Global.System.Data.DataColumn("MTDRealisedGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedGnL)
                Me.columnMTDRealisedFXGnL = New Global.System.Data.DataColumn("MTDRealisedFXGnL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedFXGnL)
                Me.columnMTDRealisedAmortAccre = New Global.System.Data.DataColumn("MTDRealisedAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedAmortAccre)
                Me.columnMTDRealisedAccInt = New Global.System.Data.DataColumn("MTDRealisedAccInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedAccInt)
                Me.columnYTDUnrealisedAmortAccre = New Global.System.Data.DataColumn("YTDUnrealisedAmortAccre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYTDUnrealisedAmortAccre)
                Me.columnYTDAccruedInterest = New Global.System.Data.DataColumn("YTDAccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYTDAccruedInterest)
                ' PurchaseDate has no null rule, unlike MaturityDate, which is the other Date
                ' column.
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                ' PurchaseYTM, Coupon and PriceCurr are the three Double columns; the money
                ' figures around them use Decimal instead.
                Me.columnPurchaseYTM = New Global.System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnCoupon = New Global.System.Data.DataColumn("Coupon", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCoupon)
                Me.columnPriceCurr = New Global.System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRating)
                Me.columnRatingAgency = New Global.System.Data.DataColumn("RatingAgency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatingAgency)
                Me.columnSectorName = New Global.System.Data.DataColumn("SectorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSectorName)
                Me.columnACCDesc = New Global.System.Data.DataColumn("ACCDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCDesc)
                ' UnitFaceValue through LastYearAccrInt are all Decimal; their order here has to
                ' match the middle of the value list in Addsp_RPTMSTTRNDetailsRow.
                Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New Global.System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnAmortAccreation = New Global.System.Data.DataColumn("AmortAccreation", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnUnrealisedGainsExchg = New Global.System.Data.DataColumn("UnrealisedGainsExchg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnUnrealisedGainsStock = New Global.System.Data.DataColumn("UnrealisedGainsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnLastMarketValue = New Global.System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                Me.columnAccruedInterest = New Global.System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnLastYearAccrInt = New Global.System.Data.DataColumn("LastYearAccrInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastYearAccrInt)
                ' MaturityDate is added last, so it is column 35 and the last value in the Add
                ' array.
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' Once all the columns exist, the rules are set; the three key strings may not be
                ' null and are capped at 100, 15 and 50 characters.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' Read-only columns keep the value they get when the row is built; once the row is
                ' in the table, an attempt to change one of them is refused.
                Me.columnInvType.ReadOnly = true
                Me.columnInvType.MaxLength = 5
                Me.columnBondDesc.ReadOnly = true
                Me.columnBondDesc.MaxLength = 50
                ' Islamic is non-nullable but has no ReadOnly flag, so it can still be changed
                ' after the row is added.
                Me.columnIslamic.AllowDBNull = false
                Me.columnAssetClass.ReadOnly = true
                Me.columnAssetClass.MaxLength = 10
                ' The month-to-date and year-to-date figures from here through YTDAccruedInterest
                ' are all read-only, so callers can read them but cannot adjust them once the row
                ' is in the table.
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
                ' PurchaseYTM is read-only, while Coupon and PriceCurr next to it stay writable.
                Me.columnPurchaseYTM.ReadOnly = true
                ' The length caps apply only to String columns; a Rating of more than 10
                ' characters, or a RatingAgency of more than 5, is rejected when it is set.
                Me.columnRating.MaxLength = 10
                Me.columnRatingAgency.MaxLength = 5
                Me.columnSectorName.MaxLength = 150
                Me.columnACCDesc.MaxLength = 60
                ' LastYearAccrInt is read-only, but AccruedInterest and LastMarketValue before it
                ' are not.
                Me.columnLastYearAccrInt.ReadOnly = true
                ' MaturityDate joins qMasterID, qFundCode, qStockCode and Islamic as the fifth
                ' column that does not allow nulls.
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row carrying this table's schema; it does not count toward Count
            ''' until it is passed to Addsp_RPTMSTTRNDetailsRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RPTMSTTRNDetailsRow() As sp_RPTMSTTRNDetailsRow
                Return CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
            End Function
            
            ''' <summary>
            ''' Every NewRow call comes through here, which is why each row the table creates is a
            ''' sp_RPTMSTTRNDetailsRow and the casts elsewhere in the class hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RPTMSTTRNDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the DataTable base, which uses it when it needs row
            ''' objects of the right type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RPTMSTTRNDetailsRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so that the untyped RowChanged event and the table's own
            ''' bookkeeping run before the typed event.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' Wraps the same row and action in the typed event arguments; the cast is valid
                ' because every row in this table is a sp_RPTMSTTRNDetailsRow.
                RaiseEvent sp_RPTMSTTRNDetailsRowChanged(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed; the base event fires first, then the typed one.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception thrown by a handler of the base event stops this method before the
                ' typed event is raised.
                MyBase.OnRowChanging(e)
                RaiseEvent sp_RPTMSTTRNDetailsRowChanging(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Follows the same base-then-typed order for deletions that have completed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_RPTMSTTRNDetailsRowDeleted(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a deletion takes effect, so handlers still see the row's current values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent sp_RPTMSTTRNDetailsRowDeleting(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted, so no pending deletion is left behind to be written back; to keep the
            ''' deletion as a change, call Delete on the row instead.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                ' A row that is not in this table's Rows collection is rejected by the collection,
                ' and the deleting and deleted events above fire for a row that is removed.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
