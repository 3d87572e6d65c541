' Defines a typed table nested in the DsProBndBo dataset that holds rows returned under the
' sp_RPTMSTTRNDetails name, with 36 columns of text, integer, decimal, double and date values.
' InitClass creates each column, adds it to the base Columns collection and sets its null, length
' and read-only rules, while InitVars later rebinds the same fields by column name, as Clone
' requires. Rows are typed because NewRowFromBuilder builds sp_RPTMSTTRNDetailsRow objects, which
' lets Item, NewRow callers and the positional Add overload cast safely. The four row events of
' the base DataTable are relayed as typed events after the base handling runs.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_RadarPortFolio
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' Each column field holds the DataColumn that InitClass created or InitVars found by
            ''' name. Typed row accessors and the column properties depend on these fields, so they
            ''' must point at columns of this same table instance.
            ''' </summary>
            Private columnqMasterID As DataColumn
            
            Private columnqFundCode As DataColumn
            
            Private columnqStockCode As DataColumn
            
            ''' <summary>
            ''' One of the text columns marked ReadOnly in InitClass, limited to 5 characters. It
            ''' can take a value only while a row is detached, as the positional Add overload does.
            ''' </summary>
            Private columnInvType As DataColumn
            
            Private columnBondDesc As DataColumn
            
            ''' <summary>
            ''' Integer column that InitClass marks non-nullable. A row added with DBNull here is
            ''' rejected when it is added to Rows.
            ''' </summary>
            Private columnIslamic As DataColumn
            
            Private columnAssetClass As DataColumn
            
            ''' <summary>
            ''' First of eleven decimal columns, from MTDUnrealisedGnL through YTDAccruedInterest,
            ''' that InitClass marks ReadOnly. Once a row belongs to the table, their values cannot
            ''' be changed through the row.
            ''' </summary>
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
            ''' DateTime column with no null or read-only rule set, unlike MaturityDate, which
            ''' InitClass makes non-nullable.
            ''' </summary>
            Private columnPurchaseDate As DataColumn
            
            ''' <summary>
            ''' Double column marked ReadOnly. Coupon and PriceCurr are also Double but stay
            ''' writable.
            ''' </summary>
            Private columnPurchaseYTM As DataColumn
            
            Private columnCoupon As DataColumn
            
            Private columnPriceCurr As DataColumn
            
            Private columnRating As DataColumn
            
            Private columnRatingAgency As DataColumn
            
            Private columnSectorName As DataColumn
            
            Private columnACCDesc As DataColumn
            
            ''' <summary>
            ''' Begins the decimal columns from UnitFaceValue through LastYearAccrInt. Of these,
            ''' InitClass makes only LastYearAccrInt read-only.
            ''' </summary>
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
            ''' Last column in both the InitClass order and the positional Add array. It is
            ''' non-nullable DateTime, so every added row must carry a date here.
            ''' </summary>
            Private columnMaturityDate As DataColumn
            
            ''' <summary>
            ''' Returns the field bound by InitClass or InitVars rather than looking the column up
            ''' by name on each call.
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
            ''' Counts every entry in Rows, including rows whose state is Deleted and that have not
            ''' yet been removed by AcceptChanges. For example, 3 loaded rows with 1 deleted still
            ''' give 3.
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
            ''' Casts the base row to the typed row. The cast holds because NewRowFromBuilder
            ''' creates every row of this table. An index outside 0 to Count - 1 throws from the
            ''' Rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RPTMSTTRNDetailsRow
                Get
                    Return CType(Me.Rows(index),sp_RPTMSTTRNDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events below are raised from the OnRow overrides further down, each
            ''' carrying the typed row and the DataRowAction of the base event.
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
            ''' Adds a row the caller already built, normally with Newsp_RPTMSTTRNDetailsRow. Null,
            ''' length and uniqueness checks run at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addsp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call. Parameter order must match the column order of
            ''' InitClass, because values are assigned by position through ItemArray, not by name.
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
                ' NewRow creates a detached row of this table's type with the columns' default
                ' values, so nothing is in Rows yet.
                Dim rowsp_RPTMSTTRNDetailsRow As sp_RPTMSTTRNDetailsRow = CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
                ' Builds 36 values in column order, from qMasterID at position 0 to MaturityDate
                ' at position 35. Adding, removing or moving a column in InitClass without
                ' changing this array shifts every later value into the wrong column, or causes a
                ' type conversion failure.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, InvType, BondDesc, Islamic, AssetClass, MTDUnrealisedGnL, MTDUnrealisedFxGnL, MTDUnrealisedAmortAccre, MTDAccruedInterest, MTDECL, MTDRealisedGnL, MTDRealisedFXGnL, MTDRealisedAmortAccre, MTDRealisedAccInt, YTDUnrealisedAmortAccre, YTDAccruedInterest, PurchaseDate, PurchaseYTM, Coupon, PriceCurr, Rating, RatingAgency, SectorName, ACCDesc, UnitFaceValue, CostSC, CostFC, AmortAccreation, UnrealisedGainsExchg, UnrealisedGainsStock, LastMarketValue, AccruedInterest, LastYearAccrInt, MaturityDate}
                ' Fills every column while the row is still detached. Read-only columns only
                ' reject changes on rows that already belong to a table, so this must come before
                ' Rows.Add. A string longer than its column's MaxLength is rejected here, for
                ' example a 16-character fund code against the limit of 15.
                rowsp_RPTMSTTRNDetailsRow.ItemArray = columnValuesArray
                ' Adding the row runs the AllowDBNull checks and raises the changing and changed
                ' events for the add.
                Me.Rows.Add(rowsp_RPTMSTTRNDetailsRow)
                Return rowsp_RPTMSTTRNDetailsRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance from CreateInstance. The copy
            ''' has its own DataColumn objects, so InitVars must rebind its fields to them by name.
            ''' Without this, the clone's column properties would not refer to its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_RPTMSTTRNDetailsDataTable = CType(MyBase.Clone,sp_RPTMSTTRNDetailsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone produce this typed table instead of a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_RPTMSTTRNDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name from the existing Columns collection without
            ''' creating columns. A name missing from the collection leaves its field set to
            ''' Nothing, so each name here must match the one used in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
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
            ''' Creates the 36 columns in the order that the positional Add overload and ItemArray
            ''' depend on, then applies the constraints. Each column uses MappingType.Element, so in
            ''' XML each value is written as a child element of the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' A null default value is passed, so a new row starts with DBNull in this column.
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnInvType = New DataColumn("InvType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInvType)
                Me.columnBondDesc = New DataColumn("BondDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBondDesc)
                Me.columnIslamic = New DataColumn("Islamic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIslamic)
                Me.columnAssetClass = New DataColumn("AssetClass", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAssetClass)
                Me.columnMTDUnrealisedGnL = New DataColumn("MTDUnrealisedGnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedGnL)
                Me.columnMTDUnrealisedFxGnL = New DataColumn("MTDUnrealisedFxGnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedFxGnL)
                Me.columnMTDUnrealisedAmortAccre = New DataColumn("MTDUnrealisedAmortAccre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDUnrealisedAmortAccre)
                Me.columnMTDAccruedInterest = New DataColumn("MTDAccruedInterest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDAccruedInterest)
                Me.columnMTDECL = New DataColumn("MTDECL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDECL)
                Me.columnMTDRealisedGnL = New DataColumn("MTDRealisedGnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedGnL)
                Me.columnMTDRealisedFXGnL = New DataColumn("MTDRealisedFXGnL", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedFXGnL)
                Me.columnMTDRealisedAmortAccre = New DataColumn("MTDRealisedAmortAccre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedAmortAccre)
                Me.columnMTDRealisedAccInt = New DataColumn("MTDRealisedAccInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMTDRealisedAccInt)
                Me.columnYTDUnrealisedAmortAccre = New DataColumn("YTDUnrealisedAmortAccre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYTDUnrealisedAmortAccre)
                Me.columnYTDAccruedInterest = New DataColumn("YTDAccruedInterest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYTDAccruedInterest)
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
                Me.columnPurchaseYTM = New DataColumn("PurchaseYTM", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseYTM)
                Me.columnCoupon = New DataColumn("Coupon", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCoupon)
                Me.columnPriceCurr = New DataColumn("PriceCurr", GetType(System.Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPriceCurr)
                Me.columnRating = New DataColumn("Rating", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRating)
                Me.columnRatingAgency = New DataColumn("RatingAgency", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRatingAgency)
                Me.columnSectorName = New DataColumn("SectorName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSectorName)
                Me.columnACCDesc = New DataColumn("ACCDesc", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCDesc)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnCostSC = New DataColumn("CostSC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnCostFC = New DataColumn("CostFC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnAmortAccreation = New DataColumn("AmortAccreation", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAmortAccreation)
                Me.columnUnrealisedGainsExchg = New DataColumn("UnrealisedGainsExchg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsExchg)
                Me.columnUnrealisedGainsStock = New DataColumn("UnrealisedGainsStock", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnrealisedGainsStock)
                Me.columnLastMarketValue = New DataColumn("LastMarketValue", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastMarketValue)
                Me.columnAccruedInterest = New DataColumn("AccruedInterest", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccruedInterest)
                Me.columnLastYearAccrInt = New DataColumn("LastYearAccrInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastYearAccrInt)
                Me.columnMaturityDate = New DataColumn("MaturityDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMaturityDate)
                ' The constraints follow. qMasterID, qFundCode, qStockCode, Islamic and
                ' MaturityDate reject DBNull when a row is added. The MaxLength values cap string
                ' length, for example 100 characters for qMasterID and 50 for qStockCode.
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' InvType, BondDesc and AssetClass combine ReadOnly with a length cap, so their
                ' values must be set, within that length, before the row joins the table.
                Me.columnInvType.ReadOnly = true
                Me.columnInvType.MaxLength = 5
                Me.columnBondDesc.ReadOnly = true
                Me.columnBondDesc.MaxLength = 50
                Me.columnIslamic.AllowDBNull = false
                Me.columnAssetClass.ReadOnly = true
                Me.columnAssetClass.MaxLength = 10
                ' This ReadOnly run covers all eleven MTD and YTD decimal columns, with no null
                ' rule, so these columns may hold DBNull.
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
                ' PurchaseYTM is the only Double column made read-only.
                Me.columnPurchaseYTM.ReadOnly = true
                ' These text columns have length limits but stay writable and nullable. For
                ' example, a Rating of 11 characters is rejected, while DBNull is accepted.
                Me.columnRating.MaxLength = 10
                Me.columnRatingAgency.MaxLength = 5
                Me.columnSectorName.MaxLength = 150
                Me.columnACCDesc.MaxLength = 60
                ' LastYearAccrInt is read-only. The other decimal columns declared after CostSC
                ' remain writable.
                Me.columnLastYearAccrInt.ReadOnly = true
                ' MaturityDate is the only date column that must hold a value. PurchaseDate may be
                ' DBNull.
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached, typed row with default values. The caller fills it and passes it
            ''' to Addsp_RPTMSTTRNDetailsRow, since the row is not in the table until then.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newsp_RPTMSTTRNDetailsRow() As sp_RPTMSTTRNDetailsRow
                Return CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, so every row of the table is an sp_RPTMSTTRNDetailsRow.
            ''' The casts in Item, NewRow callers and the event relays depend on this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_RPTMSTTRNDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use, for example when it builds arrays of
            ''' rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_RPTMSTTRNDetailsRow)
            End Function
            
            ''' <summary>
            ''' Base handling runs first, then the typed event is raised only if a handler is
            ''' attached, which avoids building event arguments nobody receives. The other three
            ''' overrides follow the same order.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowChanged(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied. A handler that throws here stops the change,
            ''' because the exception passes back through the base call.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowChanging(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row passed on here has already been marked Deleted, so reading its current
            ''' values may fail. Its original values stay available.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowDeleted(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked Deleted, while its current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowDeleting(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from Rows at once rather than leaving it with a Deleted state, so no
            ''' pending deletion remains for later change tracking to see.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removesp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
