' Defines pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable inside the DsProBndBo DataSet.
' It is a strongly typed table of 24 columns whose primary key is qMasterFlag, HistoryDate and
' qMasterID. InitClass builds the schema and caches each DataColumn in a field, and InitVars
' re-reads those fields by column name, which Clone relies on; every column property below only
' returns what one of these two methods stored. Rows are made by NewRow, which routes through
' NewRowFromBuilder to produce the typed row class. The caller or the value-list Add overload
' fills them before they join Rows. The base table's change notifications are passed on as typed
' events after the base handling has run.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_WelneRio
Partial Public Class DsProBndBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
        
        ''' <summary>
        ''' Like the other column accessors here, this returns the cached DataColumn field rather
        ''' than looking the column up by name, so it reflects whatever InitClass or InitVars last
        ''' assigned. Use it to index rows or build filters without hard-coding the column name. The
        ''' debugger attribute makes the debugger step over these members.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostSC
            End Get
        End Property
        
        ''' <summary>
        ''' This is the only string column outside the key that may hold DBNull. InitClass caps it
        ''' at 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeOrArrangerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeOrArranger
            End Get
        End Property
        
        ''' <summary>
        ''' This Integer column is marked ReadOnly in InitClass. It can be written only while a row
        ''' is still detached, as the value-list Add overload does. Once the row is in the table,
        ''' assigning it raises a ReadOnlyException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TermInMonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermInMonth
            End Get
        End Property
        
        ''' <summary>
        ''' Unlike NetCouponRate, this Double column is not read-only, so it stays writable after
        ''' the row is added, and it may hold DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossCouponRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossCouponRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetCouponRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetCouponRate
            End Get
        End Property
        
        ''' <summary>
        ''' This is a writable Double that allows DBNull, like GrossCouponRate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceFeeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceFeeRate
            End Get
        End Property
        
        ''' <summary>
        ''' The paid totals and TotalServiceFee are Decimal while the Calc columns are Double, so
        ''' comparing a paid figure with its Calc counterpart mixes the two types and needs an
        ''' explicit conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossTotalPaidProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossTotalPaidProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetTotalPaidProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetTotalPaidProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalServiceFee
            End Get
        End Property
        
        ''' <summary>
        ''' This is a read-only Double that allows DBNull, like the other Calc columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossCalcProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossCalcProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NetCalcProfitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetCalcProfit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CalcServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcServiceFee
            End Get
        End Property
        
        ''' <summary>
        ''' This string column is required and limited to 10 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qInvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqInvType
            End Get
        End Property
        
        ''' <summary>
        ''' This Integer column is required but is not part of the key, so two rows may share the
        ''' same value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        ''' <summary>
        ''' This is the same as Rows.Count. It counts rows in every state, including rows marked
        ''' Deleted whose deletion has not yet been accepted.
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
        ''' The cast to the typed row always holds because NewRowFromBuilder is the only row factory
        ''' for this table. An index below 0, or at or above Count, raises IndexOutOfRangeException;
        ''' for example, index 3 fails on a table of three rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow
            Get
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
            End Get
        End Property
        
        ''' <summary>
        ''' OnRowChanging below raises this event with the typed row and the DataRowAction, after
        ''' the base table's own RowChanging handling.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChanging As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangeEventHandler
        
        ''' <summary>
        ''' OnRowChanged below raises this event in the same way, once the change is in place.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChanged As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowDeleting As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowDeleted As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewpLorvoVexPositionMstHstSelectP2PHoldingNStaticRow on this
        ''' table. Rows.Add rejects a row that already belongs to a table, a DBNull in any non-null
        ''' column, and a key triple another row already holds. Each rejection raises an exception
        ''' and leaves the table unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectP2PHoldingNStaticRow(ByVal row As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Every value-type parameter is non-nullable, so this overload never stores DBNull in
        ''' those columns. A string longer than its column's MaxLength raises ArgumentException
        ''' while the values are assigned, before the row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectP2PHoldingNStaticRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal StockName As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal TrusteeOrArranger As String, ByVal TermInMonth As Integer, ByVal GrossCouponRate As Double, ByVal NetCouponRate As Double, ByVal ServiceFeeRate As Double, ByVal GrossTotalPaidProfit As Decimal, ByVal NetTotalPaidProfit As Decimal, ByVal TotalServiceFee As Decimal, ByVal GrossCalcProfit As Double, ByVal NetCalcProfit As Double, ByVal CalcServiceFee As Double, ByVal qInvType As String, ByVal iMultiEvtFlag As Integer) As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow
            Dim rowpLorvoVexPositionMstHstSelectP2PHoldingNStaticRow As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
            ' ItemArray assigns by position, so this array must follow the column order from
            ' InitClass. Element 0 goes to qMasterFlag, element 10 to CostSC and element 23 to
            ' iMultiEvtFlag. Reordering parameters or columns without the other would put values
            ' in the wrong columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MaturityDate, qFundCode, qStockCode, StockName, UnitFaceValue, CostSC, TrusteeOrArranger, TermInMonth, GrossCouponRate, NetCouponRate, ServiceFeeRate, GrossTotalPaidProfit, NetTotalPaidProfit, TotalServiceFee, GrossCalcProfit, NetCalcProfit, CalcServiceFee, qInvType, iMultiEvtFlag}
            ' The row is still detached here, which is what lets the ReadOnly columns such as
            ' TermInMonth and NetCalcProfit take their values.
            rowpLorvoVexPositionMstHstSelectP2PHoldingNStaticRow.ItemArray = columnValuesArray
            ' Adding enforces Constraint1 and the non-null rules. If that fails, the exception
            ' propagates and no row is returned.
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
            Return rowpLorvoVexPositionMstHstSelectP2PHoldingNStaticRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key that Constraint1 set up, so the values must follow
        ''' key order: qMasterFlag, HistoryDate, qMasterID. For example, (1, a date, "X") returns
        ''' the row holding exactly those three values, or Nothing if there is none. HistoryDate
        ''' must match including its time part, not only the day.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqMasterFlagHistoryDateqMasterID(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String) As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow
            Return CType(Me.Rows.Find(New Object() {qMasterFlag, HistoryDate, qMasterID}),pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema and constraints but no rows, creating the new table
            ' through CreateInstance. InitVars then points the clone's column fields at the
            ' clone's own columns, so its properties do not hand back columns of this table.
            Dim cln As pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' This lets base operations such as Clone produce this typed table instead of a plain
            ' DataTable.
            Return New pLorvoVexPositionMstHstSelectP2PHoldingNStaticDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name and must match the names given in InitClass exactly. A
            ' mismatched name leaves the field Nothing, and the matching column property then
            ' returns Nothing.
            Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnStockName = MyBase.Columns("StockName")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnTrusteeOrArranger = MyBase.Columns("TrusteeOrArranger")
            Me.columnTermInMonth = MyBase.Columns("TermInMonth")
            Me.columnGrossCouponRate = MyBase.Columns("GrossCouponRate")
            Me.columnNetCouponRate = MyBase.Columns("NetCouponRate")
            Me.columnServiceFeeRate = MyBase.Columns("ServiceFeeRate")
            Me.columnGrossTotalPaidProfit = MyBase.Columns("GrossTotalPaidProfit")
            Me.columnNetTotalPaidProfit = MyBase.Columns("NetTotalPaidProfit")
            Me.columnTotalServiceFee = MyBase.Columns("TotalServiceFee")
            Me.columnGrossCalcProfit = MyBase.Columns("GrossCalcProfit")
            Me.columnNetCalcProfit = MyBase.Columns("NetCalcProfit")
            Me.columnCalcServiceFee = MyBase.Columns("CalcServiceFee")
            Me.columnqInvType = MyBase.Columns("qInvType")
            Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order the value-list Add overload relies on. Each has
            ' no expression, so none is computed, and each maps as an element.
            Me.columnqMasterFlag = New Global.System.Data.DataColumn("qMasterFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterFlag)
            Me.columnHistoryDate = New Global.System.Data.DataColumn("HistoryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistoryDate)
            Me.columnqMasterID = New Global.System.Data.DataColumn("qMasterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqMasterID)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnPurchaseDate = New Global.System.Data.DataColumn("PurchaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseDate)
            Me.columnMaturityDate = New Global.System.Data.DataColumn("MaturityDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaturityDate)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnStockName = New Global.System.Data.DataColumn("StockName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockName)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnCostSC = New Global.System.Data.DataColumn("CostSC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostSC)
            Me.columnTrusteeOrArranger = New Global.System.Data.DataColumn("TrusteeOrArranger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeOrArranger)
            Me.columnTermInMonth = New Global.System.Data.DataColumn("TermInMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermInMonth)
            Me.columnGrossCouponRate = New Global.System.Data.DataColumn("GrossCouponRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossCouponRate)
            Me.columnNetCouponRate = New Global.System.Data.DataColumn("NetCouponRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetCouponRate)
            Me.columnServiceFeeRate = New Global.System.Data.DataColumn("ServiceFeeRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFeeRate)
            Me.columnGrossTotalPaidProfit = New Global.System.Data.DataColumn("GrossTotalPaidProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossTotalPaidProfit)
            Me.columnNetTotalPaidProfit = New Global.System.Data.DataColumn("NetTotalPaidProfit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetTotalPaidProfit)
            Me.columnTotalServiceFee = New Global.System.Data.DataColumn("TotalServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalServiceFee)
            Me.columnGrossCalcProfit = New Global.System.Data.DataColumn("GrossCalcProfit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossCalcProfit)
            Me.columnNetCalcProfit = New Global.System.Data.DataColumn("NetCalcProfit", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetCalcProfit)
            Me.columnCalcServiceFee = New Global.System.Data.DataColumn("CalcServiceFee", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcServiceFee)
            Me.columnqInvType = New Global.System.Data.DataColumn("qInvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqInvType)
            Me.columniMultiEvtFlag = New Global.System.Data.DataColumn("iMultiEvtFlag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniMultiEvtFlag)
            ' The final true makes Constraint1 the primary key, which Rows.Find and
            ' FindByqMasterFlagHistoryDateqMasterID depend on. Each key combination may appear
            ' once, so adding (1, the same date, "A") twice raises ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqMasterFlag, Me.columnHistoryDate, Me.columnqMasterID}, true))
            Me.columnqMasterFlag.AllowDBNull = false
            Me.columnHistoryDate.AllowDBNull = false
            Me.columnqMasterID.AllowDBNull = false
            ' MaxLength is checked whenever a string is assigned. qMasterID accepts up to 100
            ' characters, while qProductType below accepts at most 3, so "ABCD" is rejected.
            Me.columnqMasterID.MaxLength = 100
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            Me.columnPurchaseDate.AllowDBNull = false
            Me.columnMaturityDate.AllowDBNull = false
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnStockName.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnCostSC.AllowDBNull = false
            ' TrusteeOrArranger gets a length limit but keeps the default AllowDBNull, as do every
            ' column from TermInMonth through CalcServiceFee.
            Me.columnTrusteeOrArranger.MaxLength = 20
            ' TermInMonth, NetCouponRate and the six total and Calc columns below can only be set
            ' while a row is detached. GrossCouponRate and ServiceFeeRate are left writable.
            Me.columnTermInMonth.ReadOnly = true
            Me.columnNetCouponRate.ReadOnly = true
            Me.columnGrossTotalPaidProfit.ReadOnly = true
            Me.columnNetTotalPaidProfit.ReadOnly = true
            Me.columnTotalServiceFee.ReadOnly = true
            Me.columnGrossCalcProfit.ReadOnly = true
            Me.columnNetCalcProfit.ReadOnly = true
            Me.columnCalcServiceFee.ReadOnly = true
            ' qInvType and iMultiEvtFlag are required even though they fall outside the key.
            Me.columnqInvType.AllowDBNull = false
            Me.columnqInvType.MaxLength = 10
            Me.columniMultiEvtFlag.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexPositionMstHstSelectP2PHoldingNStaticRow() As pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow
            ' NewRow calls NewRowFromBuilder, so the cast succeeds. The returned row is detached
            ' and is neither counted nor findable until it is passed to Add.
            Return CType(Me.NewRow,pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This is the only place rows of this table get their typed class, and every cast to
            ' the typed row in this file depends on it.
            Return New pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' This tells the base table which row type to use when it builds arrays of rows.
            Return GetType(pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so ordinary RowChanged subscribers hear of the change
            ' before the typed event fires. The typed event is raised only when it has handlers,
            ' and it wraps the same row and DataRowAction.
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChanged(Me, New pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This fires before the change is committed, so typed handlers see the row together
            ' with the action about to be applied.
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChanging(Me, New pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' For a row that existed before deletion, reading its current values here raises
            ' DeletedRowInaccessibleException. Handlers should read DataRowVersion.Original
            ' instead.
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowDeleted(Me, New pLorvoVexPositionMstHstSelectP2PHoldingNStaticRowChangeEvent(CType(e.Row,pLorvoVexPositionMstHstSelectP2PHoldingNStaticRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
