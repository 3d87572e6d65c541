' Holds one typed result table of the DsProGenBo data set, giving named access to its columns and
' typed access to its rows. InitVars looks up each column object once by name and keeps it in a
' field, and every column accessor returns that field, so InitVars must run after the columns
' exist and before any accessor is read. Rows enter through either Add overload. The value-taking
' overload builds a row with NewRow, fills it by position through ItemArray and appends it. Clone
' and CreateInstance work with the base DataTable copy logic so that copies are of this class and
' have their fields rebound to their own columns.
Option Strict On
Option Explicit On


Namespace RS_LimitEngine
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectBndSPMatDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectBndSPMatRow)
        
        ''' <summary>
        ''' Like the other column accessors below, this does no lookup when called: it returns the
        ''' field set by InitVars, which is Nothing until InitVars has run or when the schema had no
        ''' column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BoardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
            Get
                ' The returned DataColumn can be passed to the DataRow indexer, which reads or
                ' writes the value without a name lookup on each access.
                Return Me.columnCloseCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
            Get
                ' LCD and NCD are Date parameters in the value-taking Add overload, so a Visual
                ' Basic caller passing Nothing there stores Date.MinValue in the row, not DBNull.
                Return Me.columnLCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
            Get
                ' BndCalc_c arrives as Double in the value-taking Add overload. The row stores it
                ' converted to whatever DataType this column has, and a value that cannot be
                ' converted makes the ItemArray assignment throw.
                Return Me.columnBndCalc_c
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExPreAcqSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreAcqSC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vaHedgeTagKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvaHedgeTagKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iMultiEvtFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniMultiEvtFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fPriceMultipleColumn() As Global.System.Data.DataColumn
            Get
                ' fPriceMultiple and fRefPrice are Double in the Add overload, while FaceValue and
                ' similar columns are Decimal. Each value is stored as its column's DataType, so
                ' the parameter type only limits what a caller can pass.
                Return Me.columnfPriceMultiple
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fRefPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfRefPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property iDeltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniDelta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                ' Expr1 is used under that exact name both as an Add parameter and in InitVars.
                ' The name that counts at runtime is the string in InitVars, so renaming this
                ' accessor alone does not change which column it returns.
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CouponRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouponRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaceValueColumn() As Global.System.Data.DataColumn
            Get
                ' FaceValue is the last entry of the value array and of InitVars. A new column
                ' must go into the Add parameter list at the position of its schema index, which
                ' is the end only if it is also last in the schema.
                Return Me.columnFaceValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Gives the same figure as Rows.Count, which is zero for an empty table.
                ' Browsable(false) keeps it out of designer property grids.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexPositionMstHstSelectBndSPMatRow
            Get
                ' Rows indexes by position in current table order, so an index below zero, or not
                ' less than Count, throws. The CType cast throws InvalidCastException if the
                ' stored row is not of the typed row class.
                Return CType(Me.Rows(index),pLorvoVexPositionMstHstSelectBndSPMatRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events share one delegate type, so a single handler method with that
        ''' signature can be attached to any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectBndSPMatRowChanging As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectBndSPMatRowChanged As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectBndSPMatRowDeleting As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexPositionMstHstSelectBndSPMatRowDeleted As pLorvoVexPositionMstHstSelectBndSPMatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexPositionMstHstSelectBndSPMatRow(ByVal row As pLorvoVexPositionMstHstSelectBndSPMatRow)
            ' DataRowCollection.Add throws if the row is already in this table, if it belongs to
            ' another table, or if adding it would break a table constraint. A row made by another
            ' table's NewRow has to go through ImportRow instead.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Arguments are matched to columns only by position: the first goes to column 0, the
        ''' second to column 1, and so on. Swapping two arguments of the same type, such as
        ''' PurchaseDate and MarketValueDate, compiles and runs but stores each value in the other's
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexPositionMstHstSelectBndSPMatRow(ByVal qMasterFlag As Integer, ByVal HistoryDate As Date, ByVal qMasterID As String, ByVal qProductType As String, ByVal PurchaseDate As Date, ByVal MarketValueDate As Date, ByVal MaturityDate As Date, ByVal qFundCode As String, ByVal qStockCode As String, ByVal ParcelID As String, ByVal UnitFaceValue As Decimal, ByVal CostSC As Decimal, ByVal CostFC As Decimal, ByVal DevCostFC As Decimal, ByVal Status As String, ByVal BookValue As Decimal, ByVal BookValue1Int As Decimal, ByVal MarketValueSC As Decimal, ByVal MarketValueFC As Decimal, ByVal RefMarketValueFC As Decimal, ByVal LastMarketValue As Decimal, ByVal ExchgRate As Double, ByVal UnrealisedGainsStock As Decimal, ByVal DRGainsStock As String, ByVal CRGainsStock As String, ByVal UnrealisedGainsExchg As Decimal, ByVal DRGainsExchg As String, ByVal CRGainsExchg As String, ByVal TIncome As Decimal, ByVal TRealisedGain As Decimal, ByVal TRealisedGainFX As Decimal, ByVal TUnrealisedGainsStock As Decimal, ByVal TUnrealisedGainsExchg As Decimal, ByVal ValGains As Decimal, ByVal CheckValReturn As Double, ByVal Ratio As Double, ByVal PriceCurr As Double, ByVal PurchaseYTM As Double, ByVal ValueYTM As Double, ByVal AccruedInterest As Decimal, ByVal DRAccruedInt As String, ByVal CRAccruedInt As String, ByVal AmortAccreation As Decimal, ByVal DRAmortAccre As String, ByVal CRAmortAccre As String, ByVal Diminution As Decimal, ByVal DRDiminution As String, ByVal CRDiminution As String, ByVal qBankAccNo As String, ByVal qIntSector As Short, ByVal qRank As Double, ByVal Board As String, ByVal CloseCycle As Integer, ByVal LCD As Date, ByVal NCD As Date, ByVal BndCalc_c As Double, ByVal ExFaceValue As Decimal, ByVal ExPreAcq As Decimal, ByVal ExPreAcqSC As Decimal, ByVal PreAcqSC As Decimal, ByVal TestValue As Decimal, ByVal vaHedgeTagKey As String, ByVal iMultiEvtFlag As Integer, ByVal fPriceMultiple As Double, ByVal fRefPrice As Double, ByVal iDelta As Short, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal Expr1 As String, ByVal CouponNo As Integer, ByVal CouponDate As Date, ByVal CouponRate As Double, ByVal FaceValue As Decimal) As pLorvoVexPositionMstHstSelectBndSPMatRow
            ' NewRow returns a detached row that carries the table's schema and column defaults.
            ' It is not in Rows until the Add below.
            Dim rowpLorvoVexPositionMstHstSelectBndSPMatRow As pLorvoVexPositionMstHstSelectBndSPMatRow = CType(Me.NewRow,pLorvoVexPositionMstHstSelectBndSPMatRow)
            ' The array order must mirror the table's column order. A Nothing string becomes a
            ' null item, which ItemArray skips, so that column keeps its default value. Date and
            ' numeric arguments cannot be null and always store a value.
            Dim columnValuesArray() As Object = New Object() {qMasterFlag, HistoryDate, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, DevCostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, ExchgRate, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, TIncome, TRealisedGain, TRealisedGainFX, TUnrealisedGainsStock, TUnrealisedGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, qIntSector, qRank, Board, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, TestValue, vaHedgeTagKey, iMultiEvtFlag, fPriceMultiple, fRefPrice, iDelta, KeyInDate, KeyInBy, Expr1, CouponNo, CouponDate, CouponRate, FaceValue}
            ' ItemArray throws if the array is longer than the column count or if a value cannot
            ' be converted to its column's type. In either case the row has not been added yet, so
            ' the table is unchanged.
            rowpLorvoVexPositionMstHstSelectBndSPMatRow.ItemArray = columnValuesArray
            ' Constraint checks, such as uniqueness or non-null columns, run here on the fully
            ' filled row. A failure throws before the Return, so the detached row is never handed
            ' to the caller.
            Me.Rows.Add(rowpLorvoVexPositionMstHstSelectBndSPMatRow)
            Return rowpLorvoVexPositionMstHstSelectBndSPMatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the rows, and builds the copy through
            ' CreateInstance. The cast relies on that override returning this class.
            Dim cln As pLorvoVexPositionMstHstSelectBndSPMatDataTable = CType(MyBase.Clone,pLorvoVexPositionMstHstSelectBndSPMatDataTable)
            ' The copy owns separate DataColumn objects. This call points the copy's fields at
            ' them by name, so the copy's accessors return the copy's own columns and not this
            ' table's.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base DataTable routines that need a fresh empty instance, such as Clone and Copy,
            ' call this, so their result keeps this class and its typed members.
            Return New pLorvoVexPositionMstHstSelectBndSPMatDataTable()
        End Function
        
        ''' <summary>
        ''' Friend scope lets other code in the same assembly rebind the fields. Clone above is one
        ''' caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name. The string indexer of the column collection returns
            ' Nothing rather than throwing when no column has that name. A renamed or dropped
            ' column therefore leaves its field Nothing, and the fault only shows when that
            ' accessor is used. Every name here must match the schema exactly as well as the field
            ' order used by the value array in AddpLorvoVexPositionMstHstSelectBndSPMatRow.
            Me.columnqMasterFlag = MyBase.Columns("qMasterFlag")
            ' The name lookup tries an exact match first and then a case-insensitive one. A schema
            ' column that differs only in letter case is still found, but a different spelling is
            ' not.
            Me.columnHistoryDate = MyBase.Columns("HistoryDate")
            Me.columnqMasterID = MyBase.Columns("qMasterID")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnPurchaseDate = MyBase.Columns("PurchaseDate")
            Me.columnMarketValueDate = MyBase.Columns("MarketValueDate")
            Me.columnMaturityDate = MyBase.Columns("MaturityDate")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnParcelID = MyBase.Columns("ParcelID")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnCostSC = MyBase.Columns("CostSC")
            Me.columnCostFC = MyBase.Columns("CostFC")
            Me.columnDevCostFC = MyBase.Columns("DevCostFC")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnBookValue = MyBase.Columns("BookValue")
            Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
            Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
            Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
            Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
            Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
            Me.columnExchgRate = MyBase.Columns("ExchgRate")
            Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
            Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
            Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
            Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
            Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
            Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
            Me.columnTIncome = MyBase.Columns("TIncome")
            Me.columnTRealisedGain = MyBase.Columns("TRealisedGain")
            Me.columnTRealisedGainFX = MyBase.Columns("TRealisedGainFX")
            Me.columnTUnrealisedGainsStock = MyBase.Columns("TUnrealisedGainsStock")
            Me.columnTUnrealisedGainsExchg = MyBase.Columns("TUnrealisedGainsExchg")
            Me.columnValGains = MyBase.Columns("ValGains")
            Me.columnCheckValReturn = MyBase.Columns("CheckValReturn")
            Me.columnRatio = MyBase.Columns("Ratio")
            Me.columnPriceCurr = MyBase.Columns("PriceCurr")
            Me.columnPurchaseYTM = MyBase.Columns("PurchaseYTM")
            Me.columnValueYTM = MyBase.Columns("ValueYTM")
            Me.columnAccruedInterest = MyBase.Columns("AccruedInterest")
            Me.columnDRAccruedInt = MyBase.Columns("DRAccruedInt")
            Me.columnCRAccruedInt = MyBase.Columns("CRAccruedInt")
            Me.columnAmortAccreation = MyBase.Columns("AmortAccreation")
            Me.columnDRAmortAccre = MyBase.Columns("DRAmortAccre")
            Me.columnCRAmortAccre = MyBase.Columns("CRAmortAccre")
            Me.columnDiminution = MyBase.Columns("Diminution")
            Me.columnDRDiminution = MyBase.Columns("DRDiminution")
            Me.columnCRDiminution = MyBase.Columns("CRDiminution")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnqIntSector = MyBase.Columns("qIntSector")
            Me.columnqRank = MyBase.Columns("qRank")
            Me.columnBoard = MyBase.Columns("Board")
            Me.columnCloseCycle = MyBase.Columns("CloseCycle")
            Me.columnLCD = MyBase.Columns("LCD")
            Me.columnNCD = MyBase.Columns("NCD")
            Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
            Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
            Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
            Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
            Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
            Me.columnTestValue = MyBase.Columns("TestValue")
            Me.columnvaHedgeTagKey = MyBase.Columns("vaHedgeTagKey")
            Me.columniMultiEvtFlag = MyBase.Columns("iMultiEvtFlag")
            Me.columnfPriceMultiple = MyBase.Columns("fPriceMultiple")
            Me.columnfRefPrice = MyBase.Columns("fRefPrice")
            Me.columniDelta = MyBase.Columns("iDelta")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnCouponNo = MyBase.Columns("CouponNo")
            Me.columnCouponDate = MyBase.Columns("CouponDate")
            Me.columnCouponRate = MyBase.Columns("CouponRate")
            ' InitVars only reads the Columns collection and never adds or removes columns.
            ' Calling it again just refreshes every field from the columns present at that moment.
            Me.columnFaceValue = MyBase.Columns("FaceValue")
        End Sub
        
    End Class
    
End Class
End Namespace
