' Gives typed access to one table nested inside the DsProEqtBo DataSet, whose rows are
' pvaaEqtBonusFreezeUnitTrnViewRow objects. Read-only properties return DataColumn objects cached
' in fields, and Count and the default Item indexer wrap the Rows collection. Two
' AddpvaaEqtBonusFreezeUnitTrnViewRow overloads append rows: one takes a finished row, the other
' takes 60 positional values. InitVars fills the cached column fields by looking each column up by
' name, so it must run before the column properties are read; Clone calls it on every copy for
' that reason. CreateInstance supplies the typed object that the base Clone copies the schema
' into.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class DsProEqtBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class pvaaEqtBonusFreezeUnitTrnViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of pvaaEqtBonusFreezeUnitTrnViewRow)
            
            ''' <summary>
            ''' Each column property below returns a field that InitVars assigned by name, so it
            ''' reads Nothing until InitVars has run on this instance, or if no column has that
            ''' name. AmortAccreation is filled from index 40 of the array built in the 60-argument
            ''' Add overload, where it is passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AmortAccreationColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAmortAccreation
                End Get
            End Property
            
            ''' <summary>
            ''' DRAmortAccre takes index 41 of that array and is passed as a String, so its value
            ''' lands in whatever column sits at ordinal 41.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' CRAmortAccre takes index 42 and is also a String; it follows DRAmortAccre both in
            ''' the value array and in InitVars.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRAmortAccreColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRAmortAccre
                End Get
            End Property
            
            ''' <summary>
            ''' Diminution is index 43, passed as a Decimal in the Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' DRDiminution is index 44, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' CRDiminution is index 45, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CRDiminutionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCRDiminution
                End Get
            End Property
            
            ''' <summary>
            ''' qBankAccNo is index 46, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' CloseCycle is index 47 and is the only Integer parameter of the Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CloseCycleColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCloseCycle
                End Get
            End Property
            
            ''' <summary>
            ''' LCD is index 48, passed as a Date; Date is a value type, so passing Nothing stores
            ''' the default Date rather than DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLCD
                End Get
            End Property
            
            ''' <summary>
            ''' NCD is index 49, also a Date, and it has the same default-value behaviour as LCD.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NCDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNCD
                End Get
            End Property
            
            ''' <summary>
            ''' BndCalc_c is index 50, passed as a Double rather than a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BndCalc_cColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBndCalc_c
                End Get
            End Property
            
            ''' <summary>
            ''' ExFaceValue is index 51, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExFaceValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExFaceValue
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcq is index 52, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcq
                End Get
            End Property
            
            ''' <summary>
            ''' ExPreAcqSC is index 53, a Decimal like ExPreAcq. Because the two share a type,
            ''' swapping them in the array would store each value in the other column without any
            ''' error.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExPreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' PreAcqSC is index 54, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PreAcqSCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPreAcqSC
                End Get
            End Property
            
            ''' <summary>
            ''' Expr4 is index 55, passed as a Date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr4Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpr4
                End Get
            End Property
            
            ''' <summary>
            ''' Expr5 is index 56, passed as a String.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Expr5Column() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpr5
                End Get
            End Property
            
            ''' <summary>
            ''' TestValue is index 57, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TestValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTestValue
                End Get
            End Property
            
            ''' <summary>
            ''' DevCostFC is index 58, passed as a Decimal.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DevCostFCColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDevCostFC
                End Get
            End Property
            
            ''' <summary>
            ''' Freeze is index 59, the last of the 60 values that both the Add overload and
            ''' InitVars handle.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FreezeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFreeze
                End Get
            End Property
            
            ''' <summary>
            ''' Count reports Rows.Count directly. Browsable(false) keeps it out of designer
            ''' property grids.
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
            ''' Item casts the row at the given position to the typed row class. An index outside 0
            ''' to Count - 1 makes the Rows indexer throw, and on an empty table every index throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As pvaaEqtBonusFreezeUnitTrnViewRow
                Get
                    Return CType(Me.Rows(index),pvaaEqtBonusFreezeUnitTrnViewRow)
                End Get
            End Property
            
            
            
            
            
            ''' <summary>
            ''' Appends a row that already exists. Rows.Add throws if the row belongs to another
            ''' table or is already in this one, so get the row from this table's NewRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddpvaaEqtBonusFreezeUnitTrnViewRow(ByVal row As pvaaEqtBonusFreezeUnitTrnViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from 60 positional values, one per column, appends it, and returns it
            ''' so the caller can use the row without searching Rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddpvaaEqtBonusFreezeUnitTrnViewRow( _
                        ByVal MsterID As String,  _
                        ByVal Fund As String,  _
                        ByVal Stock As String,  _
                        ByVal FreezeUnit As Decimal,  _
                        ByVal FreezeDate As Date,  _
                        ByVal KeyinDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal qMasterID As String,  _
                        ByVal qProductType As String,  _
                        ByVal PurchaseDate As Date,  _
                        ByVal MarketValueDate As Date,  _
                        ByVal MaturityDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal qStockCode As String,  _
                        ByVal ParcelID As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal CostFC As Decimal,  _
                        ByVal Status As String,  _
                        ByVal BookValue As Decimal,  _
                        ByVal BookValue1Int As Decimal,  _
                        ByVal MarketValueSC As Decimal,  _
                        ByVal MarketValueFC As Decimal,  _
                        ByVal RefMarketValueFC As Decimal,  _
                        ByVal LastMarketValue As Decimal,  _
                        ByVal UnrealisedGainsStock As Decimal,  _
                        ByVal DRGainsStock As String,  _
                        ByVal CRGainsStock As String,  _
                        ByVal UnrealisedGainsExchg As Decimal,  _
                        ByVal DRGainsExchg As String,  _
                        ByVal CRGainsExchg As String,  _
                        ByVal ValGains As Decimal,  _
                        ByVal CheckValReturn As Double,  _
                        ByVal Ratio As Double,  _
                        ByVal PriceCurr As Double,  _
                        ByVal PurchaseYTM As Double,  _
                        ByVal ValueYTM As Double,  _
                        ByVal AccruedInterest As Decimal,  _
                        ByVal DRAccruedInt As String,  _
                        ByVal CRAccruedInt As String,  _
                        ByVal AmortAccreation As Decimal,  _
                        ByVal DRAmortAccre As String,  _
                        ByVal CRAmortAccre As String,  _
                        ByVal Diminution As Decimal,  _
                        ByVal DRDiminution As String,  _
                        ByVal CRDiminution As String,  _
                        ByVal qBankAccNo As String,  _
                        ByVal CloseCycle As Integer,  _
                        ByVal LCD As Date,  _
                        ByVal NCD As Date,  _
                        ByVal BndCalc_c As Double,  _
                        ByVal ExFaceValue As Decimal,  _
                        ByVal ExPreAcq As Decimal,  _
                        ByVal ExPreAcqSC As Decimal,  _
                        ByVal PreAcqSC As Decimal,  _
                        ByVal Expr4 As Date,  _
                        ByVal Expr5 As String,  _
                        ByVal TestValue As Decimal,  _
                        ByVal DevCostFC As Decimal,  _
                        ByVal Freeze As Decimal) As pvaaEqtBonusFreezeUnitTrnViewRow
                ' NewRow gives a detached row with this table's columns and their default values.
                ' The CType succeeds only if this table's NewRow yields
                ' pvaaEqtBonusFreezeUnitTrnViewRow instances.
                Dim rowpvaaEqtBonusFreezeUnitTrnViewRow As pvaaEqtBonusFreezeUnitTrnViewRow = CType(Me.NewRow,pvaaEqtBonusFreezeUnitTrnViewRow)
                ' The order here is the contract: ItemArray assigns element i to the column at
                ' ordinal i, so MsterID at index 0 goes to ordinal 0 and Freeze at index 59 goes
                ' to ordinal 59. Reordering parameters or columns shifts every later value.
                Dim columnValuesArray() As Object = New Object() {MsterID, Fund, Stock, FreezeUnit, FreezeDate, KeyinDate, KeyInBy, qMasterID, qProductType, PurchaseDate, MarketValueDate, MaturityDate, qFundCode, qStockCode, ParcelID, UnitFaceValue, CostSC, CostFC, Status, BookValue, BookValue1Int, MarketValueSC, MarketValueFC, RefMarketValueFC, LastMarketValue, UnrealisedGainsStock, DRGainsStock, CRGainsStock, UnrealisedGainsExchg, DRGainsExchg, CRGainsExchg, ValGains, CheckValReturn, Ratio, PriceCurr, PurchaseYTM, ValueYTM, AccruedInterest, DRAccruedInt, CRAccruedInt, AmortAccreation, DRAmortAccre, CRAmortAccre, Diminution, DRDiminution, CRDiminution, qBankAccNo, CloseCycle, LCD, NCD, BndCalc_c, ExFaceValue, ExPreAcq, ExPreAcqSC, PreAcqSC, Expr4, Expr5, TestValue, DevCostFC, Freeze}
                ' Assigning ItemArray converts each value to its column's type, and a value that
                ' cannot be converted throws here. The row is not yet in the table, so a failure
                ' at this step leaves the table unchanged.
                rowpvaaEqtBonusFreezeUnitTrnViewRow.ItemArray = columnValuesArray
                ' Any constraints the table carries are checked on Add, and a violation throws
                ' without adding the row. On success the row's state becomes Added.
                Me.Rows.Add(rowpvaaEqtBonusFreezeUnitTrnViewRow)
                Return rowpvaaEqtBonusFreezeUnitTrnViewRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but no rows. It creates the new object through
                ' CreateInstance, which is why the cast to this class succeeds.
                Dim cln As pvaaEqtBonusFreezeUnitTrnViewDataTable = CType(MyBase.Clone,pvaaEqtBonusFreezeUnitTrnViewDataTable)
                ' Rebinds the copy's cached column fields, so the copy's column properties return
                ' columns from its own Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' DataTable's Clone calls this to create the new object, so returning the typed
                ' class keeps copies typed.
                Return New pvaaEqtBonusFreezeUnitTrnViewDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each of the 60 columns by name and stores it in the matching field. A name
            ''' with no matching column leaves that field Nothing instead of throwing, so a schema
            ''' mismatch only shows up later as a column property returning Nothing. Calling
            ''' InitVars again simply refreshes the fields, which is what Clone does for a copy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMsterID = MyBase.Columns("MsterID")
                Me.columnFund = MyBase.Columns("Fund")
                Me.columnStock = MyBase.Columns("Stock")
                Me.columnFreezeUnit = MyBase.Columns("FreezeUnit")
                Me.columnFreezeDate = MyBase.Columns("FreezeDate")
                Me.columnKeyinDate = MyBase.Columns("KeyinDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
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
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnBookValue = MyBase.Columns("BookValue")
                Me.columnBookValue1Int = MyBase.Columns("BookValue1Int")
                Me.columnMarketValueSC = MyBase.Columns("MarketValueSC")
                Me.columnMarketValueFC = MyBase.Columns("MarketValueFC")
                Me.columnRefMarketValueFC = MyBase.Columns("RefMarketValueFC")
                Me.columnLastMarketValue = MyBase.Columns("LastMarketValue")
                Me.columnUnrealisedGainsStock = MyBase.Columns("UnrealisedGainsStock")
                Me.columnDRGainsStock = MyBase.Columns("DRGainsStock")
                Me.columnCRGainsStock = MyBase.Columns("CRGainsStock")
                Me.columnUnrealisedGainsExchg = MyBase.Columns("UnrealisedGainsExchg")
                Me.columnDRGainsExchg = MyBase.Columns("DRGainsExchg")
                Me.columnCRGainsExchg = MyBase.Columns("CRGainsExchg")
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
                Me.columnCloseCycle = MyBase.Columns("CloseCycle")
                Me.columnLCD = MyBase.Columns("LCD")
                Me.columnNCD = MyBase.Columns("NCD")
                Me.columnBndCalc_c = MyBase.Columns("BndCalc_c")
                Me.columnExFaceValue = MyBase.Columns("ExFaceValue")
                Me.columnExPreAcq = MyBase.Columns("ExPreAcq")
                Me.columnExPreAcqSC = MyBase.Columns("ExPreAcqSC")
                Me.columnPreAcqSC = MyBase.Columns("PreAcqSC")
                Me.columnExpr4 = MyBase.Columns("Expr4")
                Me.columnExpr5 = MyBase.Columns("Expr5")
                Me.columnTestValue = MyBase.Columns("TestValue")
                Me.columnDevCostFC = MyBase.Columns("DevCostFC")
                ' Freeze is the last lookup, matching index 59 of the Add overload's value array.
                Me.columnFreeze = MyBase.Columns("Freeze")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
