' A strongly typed ADO.NET table that holds one report row per holding, with 36 columns of codes,
' descriptions, Decimal amounts, Double rates and prices, and dates. InitClass builds the schema
' and its constraints, and InitVars points the cached column fields at columns looked up by name.
' The Add, New and Remove helpers and the indexer let callers work with the typed row class
' instead of plain DataRow. The four overridden row-event hooks pass each base DataTable
' notification on as a typed event. The order of the values in the Add overload must match the
' column order that InitClass creates.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
Partial Public Class DsProBndBo
    Inherits DataSet
    
    Partial Public Class sp_RPTMSTTRNDetailsDataTable
        Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
        
        ''' <summary>
        ''' Returns the cached column object, so callers can read the column's name, type and
        ''' constraints or index a row by column without a string lookup; it is Nothing until
        ''' InitClass or InitVars has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccruedInterestColumn() As DataColumn
            Get
                Return Me.columnAccruedInterest
            End Get
        End Property
        
        ''' <summary>
        ''' LastYearAccrInt is one of the columns marked read-only in InitClass, so its value can
        ''' only be set while a row is still detached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LastYearAccrIntColumn() As DataColumn
            Get
                Return Me.columnLastYearAccrInt
            End Get
        End Property
        
        ''' <summary>
        ''' MaturityDate rejects DBNull, so every row added to the table must carry a date here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaturityDateColumn() As DataColumn
            Get
                Return Me.columnMaturityDate
            End Get
        End Property
        
        ''' <summary>
        ''' Reports the live row count of the underlying Rows collection; Browsable(false) keeps it
        ''' out of designer property grids.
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
        ''' Casts the base row at this position to the typed row class; an index outside 0 to Count
        ''' - 1 throws from the Rows collection rather than returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RPTMSTTRNDetailsRow
            Get
                Return CType(Me.Rows(index),sp_RPTMSTTRNDetailsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change to a row of this table is accepted, carrying
        ''' the typed row and the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowChanging As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowChanged As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, and its partner Deleted event from OnRowDeleted, when the
        ''' base table deletes a row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowDeleting As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_RPTMSTTRNDetailsRowDeleted As sp_RPTMSTTRNDetailsRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by Newsp_RPTMSTTRNDetailsRow; a row that already belongs to this or
        ''' another table is rejected by the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call, taking one argument per column in schema order;
        ''' Islamic and MaturityDate are value types, so they can never be passed as null here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_RPTMSTTRNDetailsRow(ByVal qMasterID As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal InvType As String, ByVal BondDesc As String, ByVal Islamic As Integer, ByVal AssetClass As String, ByVal MTDUnrealisedGnL As Decimal, ByVal MTDUnrealisedFxGnL As Decimal, ByVal MTDUnrealisedAmortAccre As Decimal, ByVal MTDAccruedInterest As Decimal, ByVal MTDECL As Decimal, ByVal MTDRealisedGnL As Decimal, ByVal MTDRealisedFXGnL As Decimal, ByVal MTDRealisedAmortAccre As Decimal, ByVal MTDRealisedAccInt As Decimal, ByVal YTDUnrealisedAmortAccre As Decimal, ByVal YTDAccruedInterest As Decimal, ByVal PurchaseDate As Date, ByVal PurchaseYTM As Double, ByVal Coupon As Double, ByVal PriceCurr As Double, ByVal Rating As String, ByVal RatingAgency As String, ByVal SectorName As String, ByVal ACCDesc As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal AmortAccreation As Decimal, ByVal UnrealisedGainsExchg As Decimal, ByVal UnrealisedGainsStock As Decimal, ByVal LastMarketValue As Decimal, ByVal AccruedInterest As Decimal, ByVal LastYearAccrInt As Decimal, ByVal MaturityDate As Date) As sp_RPTMSTTRNDetailsRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' for this table.
            Dim rowsp_RPTMSTTRNDetailsRow As sp_RPTMSTTRNDetailsRow = CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
            ' The array position of each value must equal the column's position in InitClass; for
            ' example, Islamic is at index 5 because it is the sixth column added, and swapping
            ' two arguments of the same type would silently store them in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, InvType, BondDesc, Islamic, AssetClass, MTDUnrealisedGnL, MTDUnrealisedFxGnL, MTDUnrealisedAmortAccre, MTDAccruedInterest, MTDECL, MTDRealisedGnL, MTDRealisedFXGnL, MTDRealisedAmortAccre, MTDRealisedAccInt, YTDUnrealisedAmortAccre, YTDAccruedInterest, PurchaseDate, PurchaseYTM, Coupon, PriceCurr, Rating, RatingAgency, SectorName, ACCDesc, UnitFaceValue, CostSC, CostFC, AmortAccreation, UnrealisedGainsExchg, UnrealisedGainsStock, LastMarketValue, AccruedInterest, LastYearAccrInt, MaturityDate}
            ' ItemArray is set while the row is still detached, which is what lets the read-only
            ' columns, such as the month-to-date figures and PurchaseYTM, receive values at all;
            ' once the row is in the table, those columns reject changes.
            rowsp_RPTMSTTRNDetailsRow.ItemArray = columnValuesArray
            ' Adding the row is the point where the non-null columns and MaxLength limits are
            ' enforced against the table.
            Me.Rows.Add(rowsp_RPTMSTTRNDetailsRow)
            Return rowsp_RPTMSTTRNDetailsRow
        End Function
        
        ''' <summary>
        ''' Copies the schema into a new instance of this type and then rebinds its column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As sp_RPTMSTTRNDetailsDataTable = CType(MyBase.Clone,sp_RPTMSTTRNDetailsDataTable)
            ' Without this call, the copy's column fields would not be set from its own Columns
            ' collection, and the typed accessors could return Nothing or columns that belong to
            ' another table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Gives the base cloning and copying logic a fresh instance of this derived type, so the
        ''' cast in Clone has the right type to work with.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New sp_RPTMSTTRNDetailsDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column field by name in an existing Columns collection, such as one the
        ''' base Clone has filled. A name lookup that finds nothing returns Nothing, so renaming a
        ''' column in InitClass without renaming it here leaves that accessor Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        ''' Creates all 36 columns in the fixed order that the Add overload's value array relies on,
        ''' then applies the constraints. Each column is added as an element-mapped column with no
        ''' expression, so every value is stored rather than computed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The three code columns come first; together with Islamic and MaturityDate, they are
            ' the only columns that later reject DBNull.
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
            ' Islamic is stored as an Integer, not a Boolean, so it can hold any whole number the
            ' source supplies.
            Me.columnIslamic = New DataColumn("Islamic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIslamic)
            Me.columnAssetClass = New DataColumn("AssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssetClass)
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
            ' PurchaseDate has no non-null constraint, unlike MaturityDate, so it may hold DBNull.
            Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            ' The yield, coupon and price columns use Double, while the money amounts use Decimal,
            ' so arithmetic that mixes the two needs an explicit conversion.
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
            ' Constraints are applied only after every column exists; a value longer than
            ' MaxLength is rejected when it is set, so for example a 16-character fund code fails
            ' against the limit of 15.
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            ' Read-only columns accept values only while a row is detached, so code must fill them
            ' before adding the row and cannot edit them afterwards.
            Me.columnInvType.ReadOnly = true
            Me.columnInvType.MaxLength = 5
            Me.columnBondDesc.ReadOnly = true
            Me.columnBondDesc.MaxLength = 50
            ' Islamic rejects DBNull even though it is not read-only, so it must always hold a
            ' number.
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
            ' Rating, RatingAgency, SectorName and ACCDesc have length limits but may be DBNull
            ' and remain editable after the row is added.
            Me.columnRating.MaxLength = 10
            Me.columnRatingAgency.MaxLength = 5
            Me.columnSectorName.MaxLength = 150
            Me.columnACCDesc.MaxLength = 60
            Me.columnLastYearAccrInt.ReadOnly = true
            ' MaturityDate is the only date column that must always be present.
            Me.columnMaturityDate.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with every column DBNull until it is filled; it is not in the
        ''' table until it is passed to Addsp_RPTMSTTRNDetailsRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_RPTMSTTRNDetailsRow() As sp_RPTMSTTRNDetailsRow
            Return CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this factory for every new row, which guarantees that each row in
        ''' this table is the typed row class the casts elsewhere expect.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New sp_RPTMSTTRNDetailsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class to use when it needs the row type, for example when
        ''' creating arrays of rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(sp_RPTMSTTRNDetailsRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed event is raised; with no subscribers,
        ''' RaiseEvent does nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent sp_RPTMSTTRNDetailsRowChanged(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the base table commits a row change, so a handler that throws can stop the
        ''' change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent sp_RPTMSTTRNDetailsRowChanging(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row is in the Deleted state, so handlers may read only its
        ''' original version values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent sp_RPTMSTTRNDetailsRowDeleted(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before deletion, while the row's current values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent sp_RPTMSTTRNDetailsRowDeleting(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection at once instead of marking it Deleted, so no deleted
        ''' version stays behind for a later AcceptChanges or database update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
