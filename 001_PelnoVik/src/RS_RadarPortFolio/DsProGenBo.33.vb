' Defines typed in-memory tables inside the DsProGenBo dataset: one holds holding-position rows
' with 37 typed columns, the other a four-column price-check result of stock code, source, pass
' flag and message. For the holding table, InitClass builds the columns once, and the order of its
' Columns.Add calls fixes the ordinal positions that the field-by-field Add overload relies on.
' InitVars re-reads those column references by name after cloning or deserialization. Rows are
' created through NewRowFromBuilder, so the table's own rows cast to the typed row class, and each
' base row event is re-raised as a typed event after the base handler runs. GetTypedTableSchema
' supplies the XML schema for serialization and adds the dataset schema to the caller's set only
' when no byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_RadarPortFolio
Partial Public Class DsProGenBo
    Inherits System.Data.DataSet
    
    Partial Public Class pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable
        Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
        
        ''' <summary>
        ''' Typed counterpart of the base RowDeleted event. OnRowDeleted raises it only after the
        ''' base DataTable handler has run, so plain RowDeleted subscribers see the deletion first.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowDeleted As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists. The row should come from
        ''' NewpvLorvoVexPositionMstHstSelectCurrentGENHoldingRow on this same table, because
        ''' Rows.Add raises an ArgumentException for a row that belongs to another table or is
        ''' already in a collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddpvLorvoVexPositionMstHstSelectCurrentGENHoldingRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call. Every non-nullable column gets a value
        ''' here, so the row passes the AllowDBNull checks set in InitClass. PaymentFormula and
        ''' DerTypeDesc are passed as well, even though those columns are marked read-only.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddpvLorvoVexPositionMstHstSelectCurrentGENHoldingRow( _
                    ByVal qMasterFlag As Integer,  _
                    ByVal HistoryDate As Date,  _
                    ByVal ParcelID As String,  _
                    ByVal qMasterID As String,  _
                    ByVal PurchaseDate As Date,  _
                    ByVal MarketValueDate As Date,  _
                    ByVal MaturityDate As Date,  _
                    ByVal qFundCode As String,  _
                    ByVal FundName As String,  _
                    ByVal qStockCode As String,  _
                    ByVal UnitFaceValue As Decimal,  _
                    ByVal CostSC As Decimal,  _
                    ByVal CostFC As Decimal,  _
                    ByVal Status As String,  _
                    ByVal BookValue As Decimal,  _
                    ByVal BookValue1Int As Decimal,  _
                    ByVal MarketValueSC As Decimal,  _
                    ByVal MarketValueFC As Decimal,  _
                    ByVal LastMarketValue As Decimal,  _
                    ByVal AccruedInterest As Decimal,  _
                    ByVal LCD As Date,  _
                    ByVal NCD As Date,  _
                    ByVal UTFlag As Short,  _
                    ByVal PurchaseYTM As Double,  _
                    ByVal ValueYTM As Double,  _
                    ByVal PriceCurr As Double,  _
                    ByVal StockCurrency As String,  _
                    ByVal StockName As String,  _
                    ByVal iCalcMethod As Short,  _
                    ByVal Basis As Integer,  _
                    ByVal Frequency As Integer,  _
                    ByVal qCPCode As String,  _
                    ByVal fIntRate As Double,  _
                    ByVal PaymentFormula As String,  _
                    ByVal qInvType As String,  _
                    ByVal ValMethod As String,  _
                    ByVal DerTypeDesc As String) As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            ' NewRow goes through NewRowFromBuilder, so the returned DataRow is already the typed
            ' row class and this CType cannot fail. The row stays detached until Rows.Add below.
            Dim rowpvLorvoVexPositionMstHstSelectCurrentGENHoldingRow As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow = CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
            ' Values are positional and must follow the column order of InitClass exactly. For
            ' example, qMasterFlag goes to ordinal 0, HistoryDate to 1, and DerTypeDesc, the 37th
            ' value, to ordinal 36. Swapping two arguments of the same type, such as CostSC and
            ' CostFC, would go unnoticed and store the values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, ParcelID, qMasterID, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, FundName, qStockCode, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, LastMarketValue, AccruedInterest, LCD, NCD, UTFlag, PurchaseYTM, ValueYTM, PriceCurr, StockCurrency, StockName, iCalcMethod, Basis, Frequency, qCPCode, fIntRate, PaymentFormula, qInvType, ValMethod, DerTypeDesc}
            ' Assigning ItemArray writes every column in one step. It checks each value against
            ' the column's type and MaxLength, so a Status longer than one character or a
            ' StockCurrency longer than three is rejected here, before the row is added.
            rowpvLorvoVexPositionMstHstSelectCurrentGENHoldingRow.ItemArray = columnValuesArray
            ' Adding the row fires the Changing and Changed events with action Add, which reach
            ' the typed events through OnRowChanging and OnRowChanged. The new row enters the
            ' table in the Added state.
            Me.Rows.Add(rowpvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
            Return rowpvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance, so the result can be
            ' cast to this typed class. It copies the schema but no rows.
            Dim cln As pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable = CType(MyBase.Clone,pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable)
            ' Rebinds the column fields by name to the clone's own DataColumn objects. Without
            ' this, the typed column accessors could point at the source table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The base DataTable calls this when it needs a fresh table of the same type, for
            ' example during Clone. It keeps the copy typed instead of a plain DataTable.
            Return New pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A column missing from the collection leaves its field
            ' as Nothing rather than raising an error, so a renamed column breaks only at first
            ' use of its typed accessor.
            Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBookValue = MyBase.Columns("BookValue")
            Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnUTFlag = MyBase.Columns("UTFlag")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnValueYTM = MyBase.Columns("ValueYTM")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnStockCurrency = MyBase.Columns("StockCurrency")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columniCalcMethod = MyBase.Columns("iCalcMethod")
            Me.columnBasis = MyBase.Columns("Basis")
            Me.columnFrequency = MyBase.Columns("Frequency")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnfIntRate = MyBase.Columns("fIntRate")
            Me.columnPaymentFormula = MyBase.Columns("PaymentFormula")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columnValMethod = MyBase.Columns("ValMethod")
            Me.columnDerTypeDesc = MyBase.Columns("DerTypeDesc")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created and added at once, and the order of these Add calls sets the
            ' column ordinals. Inserting or moving a column here also requires the same change to
            ' the value array in the Add overload.
            Me.columnqMasterFlag = New System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnParcelID = New System.Data.DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParcelID)
            Me.columnqMasterID = New System.Data.DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnPurchaseDate = New System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMarketValueDate = New System.Data.DataColumn("MarketValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueDate)
            Me.columnMaturityDate = New System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundName = New System.Data.DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnitFaceValue = New System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnCostFC = New System.Data.DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostFC)
            Me.columnStatus = New System.Data.DataColumn("Status", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBookValue = New System.Data.DataColumn("BookValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue)
            Me.columnBookValue1Int = New System.Data.DataColumn("BookValue1Int", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookValue1Int)
            Me.columnMarketValueSC = New System.Data.DataColumn("MarketValueSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueSC)
            Me.columnMarketValueFC = New System.Data.DataColumn("MarketValueFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketValueFC)
            Me.columnLastMarketValue = New System.Data.DataColumn("LastMarketValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastMarketValue)
            Me.columnAccruedInterest = New System.Data.DataColumn("AccruedInterest", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccruedInterest)
            Me.columnLCD = New System.Data.DataColumn("LCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCD)
            Me.columnNCD = New System.Data.DataColumn("NCD", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNCD)
            Me.columnUTFlag = New System.Data.DataColumn("UTFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTFlag)
            Me.columnPurchaseYTM = New System.Data.DataColumn("PurchaseYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseYTM)
            Me.columnValueYTM = New System.Data.DataColumn("ValueYTM", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueYTM)
            Me.columnPriceCurr = New System.Data.DataColumn("PriceCurr", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceCurr)
            Me.columnStockCurrency = New System.Data.DataColumn("StockCurrency", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockCurrency)
            Me.columnStockName = New System.Data.DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columniCalcMethod = New System.Data.DataColumn("iCalcMethod", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniCalcMethod)
            Me.columnBasis = New System.Data.DataColumn("Basis", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasis)
            Me.columnFrequency = New System.Data.DataColumn("Frequency", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrequency)
            Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnfIntRate = New System.Data.DataColumn("fIntRate", GetType(Double), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfIntRate)
            Me.columnPaymentFormula = New System.Data.DataColumn("PaymentFormula", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentFormula)
            Me.columnqInvType = New System.Data.DataColumn("qInvType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columnValMethod = New System.Data.DataColumn("ValMethod", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMethod)
            Me.columnDerTypeDesc = New System.Data.DataColumn("DerTypeDesc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerTypeDesc)
            ' Constraints are set after all columns exist. AllowDBNull = false makes adding or
            ' ending the edit of a row with DBNull in that column raise NoNullAllowedException.
            ' For example, a row whose HistoryDate was never set cannot be added.
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnParcelID.AllowDBNull = false
            ' MaxLength applies to string values only: assigning a 51-character ParcelID raises an
            ' ArgumentException, while 50 characters are accepted.
            Me.columnParcelID.MaxLength = 50
            Me.columnqMasterID.AllowDBNull = false
            Me.columnqMasterID.MaxLength = 100
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMarketValueDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            Me.columnCostFC.AllowDBNull = false
            Me.columnStatus.AllowDBNull = false
            ' Status is limited to a single character, so any multi-character code is rejected at
            ' assignment.
            Me.columnStatus.MaxLength = 1
            Me.columnBookValue.AllowDBNull = false
            Me.columnBookValue1Int.AllowDBNull = false
            Me.columnMarketValueSC.AllowDBNull = false
            Me.columnMarketValueFC.AllowDBNull = false
            Me.columnLastMarketValue.AllowDBNull = false
            Me.columnAccruedInterest.AllowDBNull = false
            Me.columnLCD.AllowDBNull = false
            Me.columnNCD.AllowDBNull = false
            Me.columnUTFlag.AllowDBNull = false
            Me.columnPurchaseYTM.AllowDBNull = false
            Me.columnValueYTM.AllowDBNull = false
            Me.columnPriceCurr.AllowDBNull = false
            Me.columnStockCurrency.AllowDBNull = false
            ' StockCurrency and ValMethod both allow at most three characters.
            Me.columnStockCurrency.MaxLength = 3
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columniCalcMethod.AllowDBNull = false
            Me.columnBasis.AllowDBNull = false
            Me.columnFrequency.AllowDBNull = false
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnfIntRate.AllowDBNull = false
            ' PaymentFormula is read-only and is not marked non-nullable, so rows may hold DBNull
            ' here. Once a row is in the table, assigning this column raises a ReadOnlyException.
            Me.columnPaymentFormula.ReadOnly = true
            Me.columnPaymentFormula.MaxLength = 100
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
            Me.columnValMethod.AllowDBNull = false
            Me.columnValMethod.MaxLength = 3
            ' DerTypeDesc has the same treatment as PaymentFormula: it is read-only, may be
            ' DBNull, and is limited to 50 characters.
            Me.columnDerTypeDesc.ReadOnly = true
            Me.columnDerTypeDesc.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewpvLorvoVexPositionMstHstSelectCurrentGENHoldingRow() As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow
            ' Returns a detached typed row with column defaults. The caller fills it and then
            ' passes it to the single-argument Add overload; until then, it is not counted or
            ' serialized with the table.
            Return CType(Me.NewRow,pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base NewRow routes row creation through here, which is why every row this table
            ' produces is the typed row class that the event overrides and accessors cast to.
            Return New pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row class this table holds, consistent with
            ' NewRowFromBuilder.
            Return GetType(pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so that plain RowChanged subscribers are notified before
            ' the typed event. The cast is valid because the table's rows are created by
            ' NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            ' The typed event carries the same row and DataRowAction as the base event, for
            ' example Add when a row is appended or Change after an edit.
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChanged(Me, New pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is committed, so a typed subscriber that throws here can
            ' stop the change, as with the base RowChanging event.
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChanging(Me, New pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' By this point the row is in the Deleted state, so reading its current values raises
            ' a DeletedRowInaccessibleException. Handlers need the Original row version instead.
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowDeleted(Me, New pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised while the row can still be read normally, which makes this the place to
            ' inspect values before a deletion.
            RaiseEvent pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowDeleting(Me, New pvLorvoVexPositionMstHstSelectCurrentGENHoldingRowChangeEvent(CType(e.Row,pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovepvLorvoVexPositionMstHstSelectCurrentGENHoldingRow(ByVal row As pvLorvoVexPositionMstHstSelectCurrentGENHoldingRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
            ' delete remains for a later update. Use the row's Delete method when a deletion must
            ' be recorded.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The complex type describes one serialized table as an open sequence: any XML Schema
            ' content followed by a diffgram element, with two fixed attributes naming the dataset
            ' namespace and this table's type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway dataset instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard admits any number of XML Schema elements, from zero up to
            ' Decimal.MaxValue, which stands for unbounded. Lax processing validates them only
            ' when a matching schema is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one diffgram element. MaxOccurs keeps its
            ' default of one.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' A fixed attribute means the value in an instance must equal this schema value
            ' exactly, tying the table XML to the dataset's namespace.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' Records the table class name so the serialized type can be matched back to this
            ' class.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "pvLorvoVexPositionMstHstSelectCurrentGENHoldingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the whole dataset schema. It is added to the caller's schema set below unless
            ' an identical copy is already there.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Checking for the target namespace first avoids the byte comparison when the set has
            ' no schema for this namespace yet.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the dataset schema once. Each candidate schema is then serialized
                    ' into s2 and compared byte for byte against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Resets s2 before writing each candidate, so a shorter schema written
                        ' after a longer one does not keep stale trailing bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte loop is
                        ' skipped. For example, a 500-byte dataset schema is never compared with a
                        ' 480-byte one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance by one byte per ReadByte call. The loop stops
                            ' at the first mismatch or when s1 is exhausted; for two 500-byte
                            ' streams differing at index 120, s1.Position ends at 121.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end means every byte matched, so an identical schema
                            ' is already registered. The type is returned without adding a
                            ' duplicate to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the search returns early or
                    ' falls through.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set had no schema for this namespace, or had only non-identical
            ' ones. In that case the dataset schema is added, and the set then holds it under the
            ' same target namespace.
            xs.Add(dsSchema)
            ' The same complex type is returned on both paths; only whether the dataset schema was
            ' added differs.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class sp_EodPriceCheckUTFDataTable
        Inherits System.Data.TypedTableBase(Of sp_EodPriceCheckUTFRow)
        
        ''' <summary>
        ''' Each of these four column references backs a read-only Column property, giving callers
        ''' direct DataColumn access without a name lookup.
        ''' </summary>
        Private columnqStockCode As System.Data.DataColumn
        
        Private columnEQTSource As System.Data.DataColumn
        
        Private columnPassFlag As System.Data.DataColumn
        
        Private columnMessage As System.Data.DataColumn
        
        ''' <summary>
        ''' The public constructor for a standalone table. It sets the table name that serialization
        ''' and DataSet lookup use, then builds the columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sp_EodPriceCheckUTF"
            ' BeginInit and EndInit bracket the column setup, so the table is treated as
            ' initializing until all columns are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. The table passed in must belong to a
        ''' DataSet, because its DataSet properties are read without a null check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the owning dataset's value.
            ' Otherwise the new table keeps its default, rather than pinning the setting
            ' explicitly.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString. For example, a table set to
            ' fr-FR inside an en-US dataset keeps fr-FR, while a table matching its dataset is
            ' left at the default.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above. The constructor copies no columns and no rows.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base deserialization constructor restores the columns and rows from the
            ' serialized data, so column creation is not run again here.
            MyBase.New(info, context)
            ' Binds the column fields by name to the columns that deserialization recreated, so
            ' the Column properties return live columns.
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property EQTSourceColumn() As System.Data.DataColumn
            Get
                Return Me.columnEQTSource
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PassFlagColumn() As System.Data.DataColumn
            Get
                Return Me.columnPassFlag
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MessageColumn() As System.Data.DataColumn
            Get
                Return Me.columnMessage
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from designer property grids. At run time, it simply
        ''' reports the number of rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count counts every row in the collection, whatever its state.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_EodPriceCheckUTFRow
            Get
                ' The cast succeeds for the table's own rows because they are created as the typed
                ' row class. An index outside 0 to Count minus 1 raises an
                ' IndexOutOfRangeException; for example, with three rows, Item(3) fails.
                Return CType(Me.Rows(index),sp_EodPriceCheckUTFRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
