' Defines part of a strongly typed DataTable, nested in the DsProBndBo DataSet, with 36 columns
' covering fund, stock and bond identifiers, month-to-date and year-to-date gain, amortisation and
' interest figures, rating data, cost and market values, and dates. InitClass builds the columns
' in a fixed order and sets their constraints, keeping a reference to each one in a field. The
' column accessor properties return those fields, and InitVars reattaches the fields to the
' columns by name whenever the table is cloned. New rows are always created as
' sp_RPTMSTTRNDetailsRow through NewRowFromBuilder, which lets the indexer, the Add helpers and
' the event overrides cast rows without checking. The four On* overrides run the base DataTable
' notification first and then raise a typed event that carries the row already cast.
Imports System.ComponentModel

Namespace RS_WelneRio
    
    Partial Public Class DsProBndBo
        Inherits DataSet
        
        Partial Public Class sp_RPTMSTTRNDetailsDataTable
            Inherits TypedTableBase(Of sp_RPTMSTTRNDetailsRow)
            
            ''' <summary>
            ''' This accessor and the ones below it return the DataColumn fields that InitClass or
            ''' InitVars assigns. They do not look the column up each time, so an accessor returns
            ''' Nothing if the field was never bound to this table's column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostSCColumn() As DataColumn
                Get
                    Return Me.columnCostSC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostFCColumn() As DataColumn
                Get
                    Return Me.columnCostFC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsExchgColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsExchg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UnrealisedGainsStockColumn() As DataColumn
                Get
                    Return Me.columnUnrealisedGainsStock
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastMarketValueColumn() As DataColumn
                Get
                    Return Me.columnLastMarketValue
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccruedInterestColumn() As DataColumn
                Get
                    Return Me.columnAccruedInterest
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastYearAccrIntColumn() As DataColumn
                Get
                    Return Me.columnLastYearAccrInt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaturityDateColumn() As DataColumn
                Get
                    Return Me.columnMaturityDate
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count includes rows that are marked Deleted but not yet accepted, so it can be
            ''' larger than the number of live rows. Browsable(false) keeps it out of property
            ''' grids.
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
            ''' The cast always succeeds because NewRowFromBuilder creates every row of this table
            ''' as the typed row class. An index outside 0 to Count-1 makes Rows(index) throw before
            ''' the cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_RPTMSTTRNDetailsRow
                Get
                    Return CType(Me.Rows(index),sp_RPTMSTTRNDetailsRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The Changing, Changed, Deleting and Deleted events are raised only from the matching
            ''' On* overrides below, and always after the base DataTable handlers have run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowChanging As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowChanged As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowDeleting As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_RPTMSTTRNDetailsRowDeleted As sp_RPTMSTTRNDetailsRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that already exists. DataRowCollection.Add throws if the row belongs to
            ''' another table or is already in this one, and it also enforces the AllowDBNull rules
            ''' set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row is
                ' guaranteed to succeed.
                Dim rowsp_RPTMSTTRNDetailsRow As sp_RPTMSTTRNDetailsRow = CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
                ' ItemArray is positional, so this array must list the values in exactly the order
                ' InitClass adds the columns. For example, Islamic is the sixth value and lands in
                ' the sixth column, which is typed Integer; swapping two Decimal arguments here
                ' would silently store each amount under the other's name.
                Dim columnValuesArray() As Object = New Object() {qMasterID, qFundCode, qStockCode, InvType, BondDesc, Islamic, AssetClass, MTDUnrealisedGnL, MTDUnrealisedFxGnL, MTDUnrealisedAmortAccre, MTDAccruedInterest, MTDECL, MTDRealisedGnL, MTDRealisedFXGnL, MTDRealisedAmortAccre, MTDRealisedAccInt, YTDUnrealisedAmortAccre, YTDAccruedInterest, PurchaseDate, PurchaseYTM, Coupon, PriceCurr, Rating, RatingAgency, SectorName, ACCDesc, UnitFaceValue, CostSC, CostFC, AmortAccreation, UnrealisedGainsExchg, UnrealisedGainsStock, LastMarketValue, AccruedInterest, LastYearAccrInt, MaturityDate}
                ' Every column is filled before the row joins the table. This means the
                ' AllowDBNull checks on qMasterID, qFundCode, qStockCode, Islamic and MaturityDate
                ' see real values. It also means a string longer than its MaxLength fails here,
                ' while the row is still detached.
                rowsp_RPTMSTTRNDetailsRow.ItemArray = columnValuesArray
                ' Adding the row raises the Changing and Changed notifications with
                ' DataRowAction.Add, and the typed events below are raised from those.
                Me.Rows.Add(rowsp_RPTMSTTRNDetailsRow)
                Return rowsp_RPTMSTTRNDetailsRow
            End Function
            
            ''' <summary>
            ''' MyBase.Clone copies the schema but not the rows, creating the new table through
            ''' CreateInstance. InitVars must run afterwards because the clone's column fields are
            ''' otherwise unset, so its accessors would return Nothing instead of the clone's own
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_RPTMSTTRNDetailsDataTable = CType(MyBase.Clone,sp_RPTMSTTRNDetailsDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base Clone and Copy create the new table through this override, so the copy is
            ''' an sp_RPTMSTTRNDetailsDataTable rather than a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_RPTMSTTRNDetailsDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each cached column field by name to a column that already exists in the
            ''' table. Looking up a name that is not present returns Nothing, so a column renamed in
            ''' InitClass must also be renamed here, or its accessor will return Nothing.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which the columns are added sets their ordinals, and the ItemArray
                ' in the Add function depends on those ordinals. A new column must be inserted
                ' here, in the Add parameter list and in the values array at the same position.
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
                Me.columnPurchaseDate = New DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPurchaseDate)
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
                ' qMasterID, qFundCode, qStockCode, Islamic and MaturityDate reject DBNull. Adding
                ' a row whose value for any of them is null throws, so these five columns are the
                ' minimum a row must carry.
                Me.columnqMasterID.AllowDBNull = false
                ' MaxLength applies only to the String columns. Assigning a longer string throws
                ' instead of truncating it; for example, a 16-character fund code fails against
                ' the limit of 15.
                Me.columnqMasterID.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                ' InvType, BondDesc and AssetClass are read-only, as are every MTD and YTD figure,
                ' PurchaseYTM and LastYearAccrInt. Once a row has committed values, assigning to
                ' these columns raises an exception, so changes to them must come from reloading
                ' the data rather than from editing a row.
                Me.columnInvType.ReadOnly = true
                Me.columnInvType.MaxLength = 5
                Me.columnBondDesc.ReadOnly = true
                Me.columnBondDesc.MaxLength = 50
                ' Islamic is an Integer column, and it is the only non-string column among the
                ' first seven that must hold a value.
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
                ' Rating, RatingAgency, SectorName and ACCDesc are length-limited but, unlike the
                ' identifier columns, may be left null.
                Me.columnRating.MaxLength = 10
                Me.columnRatingAgency.MaxLength = 5
                Me.columnSectorName.MaxLength = 150
                Me.columnACCDesc.MaxLength = 60
                Me.columnLastYearAccrInt.ReadOnly = true
                ' MaturityDate must hold a value, while PurchaseDate, the other Date column, may
                ' be null.
                Me.columnMaturityDate.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with default values that is not yet counted in Rows. It must
            ''' be filled and passed to Addsp_RPTMSTTRNDetailsRow before it appears in the table or
            ''' raises any row events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_RPTMSTTRNDetailsRow() As sp_RPTMSTTRNDetailsRow
                Return CType(Me.NewRow,sp_RPTMSTTRNDetailsRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this whenever it needs a new row. Returning the typed row here is
            ''' what guarantees the casts in Item, the Add helpers and the On* overrides.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_RPTMSTTRNDetailsRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type to use when it creates arrays of rows, so those
            ''' arrays hold sp_RPTMSTTRNDetailsRow items.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_RPTMSTTRNDetailsRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so the untyped RowChanged subscribers are notified
                ' before the typed sp_RPTMSTTRNDetailsRowChanged subscribers. Each typed event
                ' repeats the row cast and passes on the DataRowAction, such as Add, Change or
                ' Commit.
                MyBase.OnRowChanged(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowChanged(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' RowChanging fires before the change is applied. If a handler of either the base
                ' event or the typed event throws, the exception leaves the add or edit that
                ' caused it, and that change is not applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowChanging(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' When this fires, the row is already in the Deleted state. Reading its values in
                ' a handler therefore needs DataRowVersion.Original, because the current version
                ' is no longer accessible.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowDeleted(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, so handlers can still read its current
                ' values. As with the Changing event, a handler that throws stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_RPTMSTTRNDetailsRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_RPTMSTTRNDetailsRowDeleting(Me, New sp_RPTMSTTRNDetailsRowChangeEvent(CType(e.Row,sp_RPTMSTTRNDetailsRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_RPTMSTTRNDetailsRow(ByVal row As sp_RPTMSTTRNDetailsRow)
                ' Rows.Remove deletes the row and accepts that change at once, so the row leaves
                ' the table without staying behind in the Deleted state. A later update of this
                ' table therefore has no record of the removal.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
