' Defines the schema and typed access for a 36-column table of per-fund, per-stock rows:
' identifiers, month- and year-to-date decimal figures, dates, yield and price doubles, and rating
' and sector text. InitClass builds the columns, their types and their constraints. InitVars
' rebinds the column fields by name when a copy of the table is made. Typed rows come from NewRow,
' which the base table routes through NewRowFromBuilder. Every add, change and delete passes
' through the base handlers first and is then re-raised as a typed event.
Option Strict Off
Option Explicit On


Namespace RS_OmgeoAdapter
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_RPTMSTTRNDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
        
        ''' <summary>
        ''' Returns the column object stored by InitClass or InitVars, not a value; read a row's
        ''' value through the row or through this column as an index.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column accessors, this returns Nothing if InitVars ran against a schema
        ''' that has no column of this name, because a name lookup that fails yields Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastYearAccrIntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastYearAccrInt
            End Get
        End Property
        
        ''' <summary>
        ''' MaturityDate is one of four columns that InitClass marks as disallowing DBNull, so every
        ''' row must carry a date here before it can be added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted,
        ''' because it reads Rows.Count directly; Browsable(false) keeps it out of designer property
        ''' grids.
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
        ''' Indexes Rows by position and casts to the typed row; an index outside 0 to Count-1
        ''' throws from the row collection before the cast runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RPTMSTTRNDetailsRow
            Get
                Return CType(Me.Rows(index),sp_RPTMSTTRNDetailsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, before a proposed change to a row is committed, with the
        ''' typed row and the DataRowAction.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowChanging As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the change is in place, so handlers see the row's new
        ''' values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowChanged As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowDeleting As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row's state is Deleted, so reading its current values
        ''' there can fail.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowDeleted As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        ''' <summary>
        ''' Adds an existing typed row, normally one from Newsp_RPTMSTTRNDetailsRow; Rows.Add throws
        ''' if the row already belongs to a table or leaves a non-null column such as qFundCode
        ''' empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call; the parameter order is fixed because the
        ''' values are assigned by position, not by name.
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
            ' NewRow returns a detached row with this table's schema, and it is the typed class
            ' because NewRowFromBuilder creates it.
            Dim rowsp_RPTMSTTRNDetailsRow As sp_RPTMSTTRNDetailsRow = CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
            ' The array order must match the column order in InitClass exactly, all 36 entries;
            ' for example, Islamic sits at index 5 and MaturityDate at index 35, and swapping two
            ' entries would put values into the wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, InvType, BondDesc, Islamic, AssetClass, MTDUnrealisedGnL, MTDUnrealisedFxGnL, MTDUnrealisedAmortAccre, MTDAccruedInterest, MTDECL, MTDRealisedGnL, MTDRealisedFXGnL, MTDRealisedAmortAccre, MTDRealisedAccInt, YTDUnrealisedAmortAccre, YTDAccruedInterest, PurchaseDate, PurchaseYTM, Coupon, PriceCurr, Rating, RatingAgency, SectorName, ACCDesc, UnitFaceValue, CostSC, CostFC, AmortAccreation, UnrealisedGainsExchg, UnrealisedGainsStock, LastMarketValue, AccruedInterest, LastYearAccrInt, MaturityDate}
            ' The row is still detached here, so read-only columns such as InvType and MTDECL can
            ' be filled; once the row is in the table, writes to those columns are refused.
            rowsp_RPTMSTTRNDetailsRow.ItemArray = columnValuesArray
            ' The constraints apply at this point: qMasterID, qFundCode, qStockCode, Islamic and
            ' MaturityDate must be non-null, and string lengths are held to the MaxLength values
            ' that InitClass sets.
            Me.Rows.Add(rowsp_RPTMSTTRNDetailsRow)
            ' The caller gets the same row instance that is now in the table, so later edits to it
            ' change the table's data.
            Return rowsp_RPTMSTTRNDetailsRow
        End Function
        
        ''' <summary>
        ''' Copies the schema without the rows and returns the copy as the typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new instance through CreateInstance, so the cast to the
            ' typed table succeeds.
            Dim cln As sp_RPTMSTTRNDetailsDataTable = CType(MyBase.Clone,sp_RPTMSTTRNDetailsDataTable)
            ' Rebinds the clone's column fields to its own columns by name; without this step the
            ' accessors on the clone would not point at the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a fresh empty instance, as in Clone, so the
        ''' result stays the typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_RPTMSTTRNDetailsDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its string name; a name that is missing from the schema leaves
        ''' the matching field as Nothing rather than throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The names here must match those used in InitClass character for character, or the
            ' fields and the real columns fall out of step.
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
        ''' Adds each column in a fixed order that sets both the ItemArray positions and the order
        ''' the columns appear in, then applies the constraints once all columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element when the table is
            ' written as XML.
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
            ' Islamic is the only Integer column; PurchaseYTM, Coupon and PriceCurr are Double,
            ' and the other numeric columns are Decimal.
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
            ' PurchaseDate and MaturityDate are the two Date columns; only MaturityDate is made
            ' non-null further down.
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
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
            ' The three key text columns must be present and are limited to 100, 15 and 50
            ' characters; a longer string is rejected when it is assigned.
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            ' A read-only column can only be filled while a row is detached, so these values can
            ' enter through the add function or a fill before the row is attached, but not by
            ' later edits.
            Me.columnInvType.ReadOnly = true
            Me.columnInvType.MaxLength = 5
            Me.columnBondDesc.ReadOnly = true
            Me.columnBondDesc.MaxLength = 50
            ' Islamic is an Integer that cannot be null, so the row property for it needs no null
            ' check.
            Me.columnIslamic.AllowDBNull = false
            Me.columnAssetClass.ReadOnly = true
            Me.columnAssetClass.MaxLength = 10
            ' All eleven month- and year-to-date figures below are read-only, while columns such
            ' as CostSC and LastMarketValue stay writable.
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
            ' The rating, agency, sector and ACC description text is limited to 10, 5, 150 and 60
            ' characters, but may be null.
            Me.columnRating.MaxLength = 10
            Me.columnRatingAgency.MaxLength = 5
            Me.columnSectorName.MaxLength = 150
            Me.columnACCDesc.MaxLength = 60
            ' LastYearAccrInt is read-only even though the AccruedInterest column next to it is
            ' not.
            Me.columnLastYearAccrInt.ReadOnly = true
            ' This is the last constraint set; every other column not named above accepts DBNull.
            Me.columnMaturityDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached, typed row with this table's schema; it is not in the table until
        ''' Addsp_RPTMSTTRNDetailsRow or Rows.Add is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_RPTMSTTRNDetailsRow() As sp_RPTMSTTRNDetailsRow
            Return CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
        End Function
        
        ''' <summary>
        ''' Every call to NewRow reaches this, which is why casting NewRow's result to the typed row
        ''' never fails for this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_RPTMSTTRNDetailsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so the arrays it creates for rows are of
        ''' the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_RPTMSTTRNDetailsRow)
        End Function
        
        ''' <summary>
        ''' Each of the four overrides runs the base handler first, which raises the untyped
        ''' DataTable event, and then raises the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' Tests the event's backing delegate so that no event args are built when nothing is
            ' subscribed.
            If (Not (Me.sp_RPTMSTTRNDetailsRowChangedEvent) Is Nothing) Then
                ' Casts e.Row to the typed row; this holds because every row in this table is
                ' created through NewRowFromBuilder.
                RaiseEvent sp_RPTMSTTRNDetailsRowChanged(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied, so handlers that read the row see its values from
        ''' before the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_RPTMSTTRNDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_RPTMSTTRNDetailsRowChanging(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row has been marked Deleted; it stays in Rows until changes are
        ''' accepted.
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
        ''' Fires before the row is marked Deleted, so its current values can still be read.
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
        ''' Removes the row from the collection at once instead of marking it Deleted, so no pending
        ''' delete is left in the change set afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
            ' Rows.Remove throws if the row is not in this table; after the call the row is
            ' detached and can be added again.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
