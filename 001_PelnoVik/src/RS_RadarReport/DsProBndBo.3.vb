' Holds report detail rows as a strongly typed DataTable nested in the DsProBndBo DataSet, with
' thirty-six fixed columns of string, integer, decimal, double and date values. InitClass builds
' the schema and caches each DataColumn in a field, and InitVars re-binds those fields by column
' name whenever the table is copied. Rows enter through Newsp_RPTMSTTRNDetailsRow or either
' Addsp_RPTMSTTRNDetailsRow overload, and every row the table creates is a sp_RPTMSTTRNDetailsRow
' because NewRowFromBuilder supplies that class. The four row-change overrides first run the base
' DataTable logic and then re-raise the change as a typed event carrying the typed row.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class DsProBndBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a row edit, add or commit is applied, with the
            ''' typed row and the DataRowAction taken from the base arguments.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowChanging As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base table has applied a change, so handlers see
            ''' the row already in its new state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowChanged As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before a row is marked deleted or removed; the base
            ''' DataTable handlers have already run at that point.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowDeleting As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the deletion has been applied; the typed row passed to
            ''' handlers is then in a deleted or detached state, so reading its current values can
            ''' throw.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowDeleted As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Exposes the cached AccruedInterest column object, for use in expressions, sorting or
            ''' typed row accessors, without a name lookup in Columns each time.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
                Get
                    ' Returns whatever InitVars or InitClass last stored; if InitVars ran on a
                    ' table lacking this column name, this is Nothing.
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the cached LastYearAccrInt column, which InitClass marks ReadOnly, so values
            ''' can be set when a row is built but not edited after the row joins the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastYearAccrIntColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastYearAccrInt
                End Get
            End Property
            
            ''' <summary>
            ''' Exposes the cached MaturityDate column; InitClass makes it non-nullable, so every
            ''' row added must carry a date here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Row count of this table, hidden from designer property grids by Browsable(false) so
            ''' it does not appear as an editable property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in the collection, including rows marked Deleted but not
                    ' yet accepted, because DataRowCollection keeps them until AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Default indexer, so table(i) yields the typed row directly; valid indexes run from 0
            ''' to Count - 1, and any other index makes the row collection throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RPTMSTTRNDetailsRow
                Get
                    ' The cast always succeeds for rows made by this table, since
                    ' NewRowFromBuilder creates only sp_RPTMSTTRNDetailsRow instances.
                    Return CType(Me.Rows(index),sp_RPTMSTTRNDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row already created with Newsp_RPTMSTTRNDetailsRow; the row must be detached
            ''' and belong to this table, otherwise the row collection throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                ' Adding runs the column constraints: a Nothing or DBNull in qMasterID, qFundCode,
                ' qStockCode, Islamic or MaturityDate makes this throw, and the row stays
                ' detached.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, taking one argument per column in schema
            ''' order and returning the added row so the caller can keep a reference to it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow routes through NewRowFromBuilder, so the detached row is typed and
                ' already has the table's full column set with default values.
                Dim rowsp_RPTMSTTRNDetailsRow As sp_RPTMSTTRNDetailsRow = CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
                ' The array order must match the column order set up in InitClass, since ItemArray
                ' assigns by position: element 0 goes to qMasterID, element 5 to the Integer
                ' column Islamic, element 35 to MaturityDate; swapping two arguments of the same
                ' type silently stores values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, InvType, BondDesc, Islamic, AssetClass, MTDUnrealisedGnL, MTDUnrealisedFxGnL, MTDUnrealisedAmortAccre, MTDAccruedInterest, MTDECL, MTDRealisedGnL, MTDRealisedFXGnL, MTDRealisedAmortAccre, MTDRealisedAccInt, YTDUnrealisedAmortAccre, YTDAccruedInterest, PurchaseDate, PurchaseYTM, Coupon, PriceCurr, Rating, RatingAgency, SectorName, ACCDesc, UnitFaceValue, CostSC, CostFC, AmortAccreation, UnrealisedGainsExchg, UnrealisedGainsStock, LastMarketValue, AccruedInterest, LastYearAccrInt, MaturityDate}
                ' Each value is converted to its column type and checked against MaxLength here,
                ' so a qFundCode of 16 characters throws before the row is added; a Nothing string
                ' is skipped, leaving the column at DBNull.
                rowsp_RPTMSTTRNDetailsRow.ItemArray = columnValuesArray
                ' Constraints such as AllowDBNull are checked on adding, so a Nothing qMasterID
                ' passes the previous line but makes this line throw.
                Me.Rows.Add(rowsp_RPTMSTTRNDetailsRow)
                Return rowsp_RPTMSTTRNDetailsRow
            End Function
            
            ''' <summary>
            ''' Copies the table's schema, not its rows, and returns it typed as this table class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the new instance through CreateInstance, so the cast to
                ' the typed table is always valid.
                Dim cln As sp_RPTMSTTRNDetailsDataTable = CType(MyBase.Clone,sp_RPTMSTTRNDetailsDataTable)
                ' Re-binds the clone's column fields to the clone's own DataColumn objects;
                ' without this, the typed column properties on the copy would not point at the
                ' copy's columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets DataTable methods such as Clone and Copy create new instances of this typed
            ''' class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Uses the parameterless constructor, so the new table is set up as any freshly
                ' created table of this class is.
                Return New sp_RPTMSTTRNDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Refreshes every cached column field by looking up its name in the current Columns
            ''' collection, for tables whose columns were created by the base class, as with a
            ''' clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name lookup returns Nothing when no column has that name, so a renamed or
                ' missing column leaves its field Nothing instead of throwing here.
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
                ' All thirty-six columns listed in InitClass are re-bound here; a column added to
                ' the schema must also get a line in this method, or clones will have a Nothing
                ' field for it.
                Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            End Sub
            
            ''' <summary>
            ''' Creates the schema: each column is built, stored in its field and added in a fixed
            ''' order, then the constraints are applied once all columns exist.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element in XML
                ' written from the DataSet; no default value is given, so new rows start with
                ' DBNull.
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
                ' Islamic is the only Integer column; all other numeric money-like columns are
                ' Decimal, and PurchaseYTM, Coupon and PriceCurr are Double.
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
                ' PurchaseDate is a Date column that allows DBNull, unlike MaturityDate further
                ' down.
                Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                ' PurchaseYTM, Coupon and PriceCurr use Double, so their values can carry binary
                ' rounding that the Decimal columns do not.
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
                Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' The three key-like string columns reject DBNull and have length caps of 100, 15
                ' and 50 characters; a longer value throws when assigned to a row.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' ReadOnly columns accept values while a row is being built but throw
                ' ReadOnlyException when changed after the row has been added to the table.
                Me.columnInvType.ReadOnly = true
                Me.columnInvType.MaxLength = 5
                Me.columnBondDesc.ReadOnly = true
                Me.columnBondDesc.MaxLength = 50
                ' Islamic is required, so rows created with Newsp_RPTMSTTRNDetailsRow need it set
                ' before adding; the value-based overload always supplies it because an Integer
                ' argument cannot be Nothing.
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
                ' PurchaseYTM is ReadOnly while Coupon and PriceCurr stay editable, so only the
                ' first of the three Double columns is fixed once the row is in the table.
                Me.columnPurchaseYTM.ReadOnly = true
                Me.columnRating.MaxLength = 10
                Me.columnRatingAgency.MaxLength = 5
                Me.columnSectorName.MaxLength = 150
                Me.columnACCDesc.MaxLength = 60
                ' LastYearAccrInt is ReadOnly but AccruedInterest is not, so code updating accrued
                ' figures on existing rows can change only the latter.
                Me.columnLastYearAccrInt.ReadOnly = true
                ' MaturityDate is the only Date column that must be filled; a row with no maturity
                ' date fails when it is added.
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row with every column at its default, for callers that set
            ''' columns one by one before calling Addsp_RPTMSTTRNDetailsRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RPTMSTTRNDetailsRow() As sp_RPTMSTTRNDetailsRow
                ' The row is not in Rows until it is added; discarding it leaves the table
                ' unchanged.
                Return CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
            End Function
            
            ''' <summary>
            ''' Hook that DataTable.NewRow calls to construct each row, which is what makes every
            ''' row of this table the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New sp_RPTMSTTRNDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable so rows and row arrays it creates
            ''' internally use that class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(sp_RPTMSTTRNDetailsRow)
            End Function
            
            ''' <summary>
            ''' Forwards a completed row change to typed subscribers after the base handlers,
            ''' wrapping the row and action in a sp_RPTMSTTRNDetailsRowChangeEvent.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The hidden event field is Nothing when no handler is attached, so the argument
                ' object is only allocated when someone listens.
                If (Not (Me.sp_RPTMSTTRNDetailsRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowChanged(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards a pending row change to typed subscribers; a handler that throws here stops
            ''' the change from being applied.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first so handlers of the untyped RowChanging event see the
                ' change before the typed event.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowChanging(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards a completed deletion to typed subscribers after the base RowDeleted
            ''' handlers have run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowDeleted(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards a pending deletion to typed subscribers; the row still holds its current
            ''' values when handlers run.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowDeleting(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the table at once, unlike DataRow.Delete, which only marks it
            ''' Deleted until AcceptChanges; a removed row leaves no deleted record behind for later
            ''' change tracking.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                ' The row must belong to this table's collection, otherwise the row collection
                ' throws.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
