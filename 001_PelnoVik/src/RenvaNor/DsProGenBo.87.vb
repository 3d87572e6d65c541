' A typed DataTable nested in the DsProGenBo DataSet: it holds sp_ClientViewTransRow rows and
' exposes each column through its own property. InitClass builds the schema: the column order, the
' CLR types, the null and length limits and a primary key on qEventTrxID. InitVars looks the same
' columns up again by name, which Clone relies on. Rows come from NewRow, which goes through
' NewRowFromBuilder so every row is the typed class, and they enter the table through the
' Addsp_ClientViewTransRow overloads, where the rules set in InitClass are checked. Option Strict
' Off permits late binding and implicit narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RenvaNor
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class sp_ClientViewTransDataTable
            Inherits TypedTableBase(Of sp_ClientViewTransRow)
            
            ''' <summary>
            ''' Returns the cached field that InitClass or InitVars assigns, so it is Nothing until
            ''' one of them has run; the column is Decimal and may not hold DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharAmtColumn() As DataColumn
                Get
                    Return Me.columnUPFrCharAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Double column that may not hold DBNull; its value is passed in position 26 of the
            ''' array built in Addsp_ClientViewTransRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharRateColumn() As DataColumn
                Get
                    Return Me.columnUPFrCharRate
                End Get
            End Property
            
            ''' <summary>
            ''' Date column that may not hold DBNull; a row left without a value here is refused
            ''' when it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            ''' <summary>
            ''' String column that may not hold DBNull, limited to 15 characters by InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qfundCodeColumn() As DataColumn
                Get
                    Return Me.columnqfundCode
                End Get
            End Property
            
            ''' <summary>
            ''' One of the String columns that may hold DBNull (InitClass never clears AllowDBNull
            ''' on it), capped at 50 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgentCodeColumn() As DataColumn
                Get
                    Return Me.columnAgentCode
                End Get
            End Property
            
            ''' <summary>
            ''' The key column: non-null, unique, at most 19 characters, and the single column of
            ''' the primary key that FindByqEventTrxID searches.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null String column capped at 50 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null String column capped at 26 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null String column capped at 50 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ParcelIDColumn() As DataColumn
                Get
                    Return Me.columnParcelID
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null String column capped at 19 characters, the same limit as the key column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleIDColumn() As DataColumn
                Get
                    Return Me.columnSettleID
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null String column capped at 20 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
                Get
                    Return Me.columnqEvtDeclareID
                End Get
            End Property
            
            ''' <summary>
            ''' Non-null String column that holds at most 2 characters, so a three-character value
            ''' is refused when it is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTrnCodeColumn() As DataColumn
                Get
                    Return Me.columnqTrnCode
                End Get
            End Property
            
            ''' <summary>
            ''' String column that may hold DBNull, capped at 20 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OriCodeColumn() As DataColumn
                Get
                    Return Me.columnOriCode
                End Get
            End Property
            
            ''' <summary>
            ''' String column that may hold DBNull; its 350-character cap is the largest in the
            ''' table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FundNameColumn() As DataColumn
                Get
                    Return Me.columnFundName
                End Get
            End Property
            
            ''' <summary>
            ''' String column that may hold DBNull, capped at 30 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Double column separate from UPFrCharRateColumn; it also may not hold DBNull and sits
            ''' at position 40 of the add array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UPFrCharRate1Column() As DataColumn
                Get
                    Return Me.columnUPFrCharRate1
                End Get
            End Property
            
            ''' <summary>
            ''' Last column in positional order and nullable, capped at 200 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StockNameColumn() As DataColumn
                Get
                    Return Me.columnStockName
                End Get
            End Property
            
            ''' <summary>
            ''' Gives the same number as Rows.Count, so rows marked deleted but not yet accepted are
            ''' still counted; Browsable(false) keeps it out of designer property grids.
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
            ''' Default property, so table(i) yields a typed row; the cast cannot fail because
            ''' NewRowFromBuilder creates every row, and an index outside 0 to Count-1 throws from
            ''' the rows collection.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_ClientViewTransRow
                Get
                    Return CType(Me.Rows(index),sp_ClientViewTransRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed events in before and after pairs for a change and for a deletion; all four use
            ''' one handler type, so a single method can serve any of them.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ClientViewTransRowChanging As sp_ClientViewTransRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ClientViewTransRowChanged As sp_ClientViewTransRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ClientViewTransRowDeleting As sp_ClientViewTransRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_ClientViewTransRowDeleted As sp_ClientViewTransRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and made by this table's NewRow; adding a row owned by
            ''' another table, a duplicate qEventTrxID or DBNull in a non-null column throws, and
            ''' the row is not added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_ClientViewTransRow(ByVal row As sp_ClientViewTransRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds and adds a row in one call; the 41 parameters follow the column order set in
            ''' InitClass, and each value type matches its column's type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_ClientViewTransRow( _
                        ByVal AccDate As Date,  _
                        ByVal qBankAccNo As String,  _
                        ByVal OtherFee As Decimal,  _
                        ByVal BaseCommAmt As Decimal,  _
                        ByVal BaseCommRate As Double,  _
                        ByVal CpgCommAmt As Decimal,  _
                        ByVal CpgUpFrAmt As Decimal,  _
                        ByVal CumUnits As Decimal,  _
                        ByVal fTranRefPrice As Double,  _
                        ByVal VAT As Decimal,  _
                        ByVal SCGrossProceed As Decimal,  _
                        ByVal SCNetProceed As Decimal,  _
                        ByVal PayDate As Date,  _
                        ByVal ReleaseControl As String,  _
                        ByVal ReversalFlag As Short,  _
                        ByVal RecalcTran As Short,  _
                        ByVal ServiceFee As Decimal,  _
                        ByVal SettFlag As Short,  _
                        ByVal PaymentRef As String,  _
                        ByVal qVoucherID As String,  _
                        ByVal UnitFaceValue As Decimal,  _
                        ByVal TranPrice As Double,  _
                        ByVal CostFC As Decimal,  _
                        ByVal CostSC As Decimal,  _
                        ByVal UPFrCharAmt As Decimal,  _
                        ByVal UPFrCharRate As Double,  _
                        ByVal ValueDate As Date,  _
                        ByVal qfundCode As String,  _
                        ByVal AgentCode As String,  _
                        ByVal qEventTrxID As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qMasterID As String,  _
                        ByVal ParcelID As String,  _
                        ByVal SettleID As String,  _
                        ByVal qEvtDeclareID As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal OriCode As String,  _
                        ByVal FundName As String,  _
                        ByVal TrnDesc As String,  _
                        ByVal UPFrCharRate1 As Double,  _
                        ByVal StockName As String) As sp_ClientViewTransRow
                ' NewRow returns a detached row of the typed class with the table's schema, but it
                ' is not yet part of Rows.
                Dim rowsp_ClientViewTransRow As sp_ClientViewTransRow = CType(Me.NewRow,sp_ClientViewTransRow)
                ' ItemArray fills columns by position, not by name, so this order must match the
                ' order of Columns.Add in InitClass; qEventTrxID, for example, is the 30th value
                ' (index 29) because it is the 30th column added.
                Dim columnValuesArray() As Object = New Object() {AccDate, qBankAccNo, OtherFee, BaseCommAmt, BaseCommRate, CpgCommAmt, CpgUpFrAmt, CumUnits, fTranRefPrice, VAT, SCGrossProceed, SCNetProceed, PayDate, ReleaseControl, ReversalFlag, RecalcTran, ServiceFee, SettFlag, PaymentRef, qVoucherID, UnitFaceValue, TranPrice, CostFC, CostSC, UPFrCharAmt, UPFrCharRate, ValueDate, qfundCode, AgentCode, qEventTrxID, qStockCode, qMasterID, ParcelID, SettleID, qEvtDeclareID, qTrnCode, OriCode, FundName, TrnDesc, UPFrCharRate1, StockName}
                ' Setting the whole array applies every value at once; a string over its column's
                ' MaxLength or a value of the wrong type throws here, before the row joins the
                ' table.
                rowsp_ClientViewTransRow.ItemArray = columnValuesArray
                ' Adding runs the constraint checks; if the key is a duplicate or a non-null
                ' column holds DBNull, the exception leaves the method and the row stays detached.
                Me.Rows.Add(rowsp_ClientViewTransRow)
                Return rowsp_ClientViewTransRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As sp_ClientViewTransRow
                ' Rows.Find searches the primary key that the UniqueConstraint in InitClass
                ' creates, and it returns Nothing when no row matches, which CType passes through
                ' as Nothing; key matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),sp_ClientViewTransRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone uses CreateInstance to make the new table and copies the schema,
                ' with no rows, so the cast to this class succeeds.
                Dim cln As sp_ClientViewTransDataTable = CType(MyBase.Clone,sp_ClientViewTransDataTable)
                ' The base Clone rebuilds the clone's column collection, so the cached column
                ' fields are looked up again by name; without this, the typed column properties
                ' could return columns that are not in the clone.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a new empty table, so Clone and Copy
                ' produce this typed class and not a plain DataTable.
                Return New sp_ClientViewTransDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Assigns every cached field from the existing collection by name; a name that is
                ' missing makes its field Nothing instead of throwing, so a schema without that
                ' column shows up only when the property is used.
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
                Me.columnOtherFee = MyBase.Columns("OtherFee")
                Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
                Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
                Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
                Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
                Me.columnCumUnits = MyBase.Columns("CumUnits")
                Me.columnfTranRefPrice = MyBase.Columns("fTranRefPrice")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
                Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
                Me.columnPayDate = MyBase.Columns("PayDate")
                Me.columnReleaseControl = MyBase.Columns("ReleaseControl")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRecalcTran = MyBase.Columns("RecalcTran")
                Me.columnServiceFee = MyBase.Columns("ServiceFee")
                Me.columnSettFlag = MyBase.Columns("SettFlag")
                Me.columnPaymentRef = MyBase.Columns("PaymentRef")
                Me.columnqVoucherID = MyBase.Columns("qVoucherID")
                Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
                Me.columnTranPrice = MyBase.Columns("TranPrice")
                Me.columnCostFC = MyBase.Columns("CostFC")
                Me.columnCostSC = MyBase.Columns("CostSC")
                Me.columnUPFrCharAmt = MyBase.Columns("UPFrCharAmt")
                Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnqfundCode = MyBase.Columns("qfundCode")
                Me.columnAgentCode = MyBase.Columns("AgentCode")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnParcelID = MyBase.Columns("ParcelID")
                Me.columnSettleID = MyBase.Columns("SettleID")
                Me.columnqEvtDeclareID = MyBase.Columns("qEvtDeclareID")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnOriCode = MyBase.Columns("OriCode")
                Me.columnFundName = MyBase.Columns("FundName")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnUPFrCharRate1 = MyBase.Columns("UPFrCharRate1")
                Me.columnStockName = MyBase.Columns("StockName")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created and added in turn; this sequence fixes the positions that
                ' the ItemArray in Addsp_ClientViewTransRow depends on, and Element mapping writes
                ' each value as a child element in XML.
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnCpgUpFrAmt = New DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnCumUnits = New DataColumn("CumUnits", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCumUnits)
                Me.columnfTranRefPrice = New DataColumn("fTranRefPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnfTranRefPrice)
                Me.columnVAT = New DataColumn("VAT", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnReleaseControl = New DataColumn("ReleaseControl", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReleaseControl)
                Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnRecalcTran = New DataColumn("RecalcTran", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecalcTran)
                Me.columnServiceFee = New DataColumn("ServiceFee", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceFee)
                Me.columnSettFlag = New DataColumn("SettFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettFlag)
                Me.columnPaymentRef = New DataColumn("PaymentRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnqVoucherID = New DataColumn("qVoucherID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqVoucherID)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnCostFC = New DataColumn("CostFC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostFC)
                Me.columnCostSC = New DataColumn("CostSC", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCostSC)
                Me.columnUPFrCharAmt = New DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharAmt)
                Me.columnUPFrCharRate = New DataColumn("UPFrCharRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharRate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnqfundCode = New DataColumn("qfundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqfundCode)
                Me.columnAgentCode = New DataColumn("AgentCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnParcelID = New DataColumn("ParcelID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnParcelID)
                Me.columnSettleID = New DataColumn("SettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleID)
                Me.columnqEvtDeclareID = New DataColumn("qEvtDeclareID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEvtDeclareID)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnOriCode = New DataColumn("OriCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOriCode)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnUPFrCharRate1 = New DataColumn("UPFrCharRate1", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharRate1)
                Me.columnStockName = New DataColumn("StockName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStockName)
                ' The third argument marks this constraint as the primary key, so qEventTrxID
                ' becomes the table's PrimaryKey, which Rows.Find requires; a second row with the
                ' same value is refused.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' Columns set to AllowDBNull false must have a value before the row is added; a
                ' row from Newsp_ClientViewTransRow starts with DBNull in them, so the caller has
                ' to fill each one first.
                Me.columnAccDate.AllowDBNull = false
                Me.columnqBankAccNo.AllowDBNull = false
                ' MaxLength counts characters, so assigning a 21-character string to this column
                ' throws at the moment it is set.
                Me.columnqBankAccNo.MaxLength = 20
                Me.columnOtherFee.AllowDBNull = false
                Me.columnBaseCommAmt.AllowDBNull = false
                Me.columnBaseCommRate.AllowDBNull = false
                Me.columnCpgCommAmt.AllowDBNull = false
                Me.columnCpgUpFrAmt.AllowDBNull = false
                ' CumUnits is read-only and may hold DBNull; once a row is in the table its value
                ' cannot be changed through the row.
                Me.columnCumUnits.ReadOnly = true
                Me.columnfTranRefPrice.AllowDBNull = false
                Me.columnVAT.AllowDBNull = false
                Me.columnSCGrossProceed.AllowDBNull = false
                Me.columnSCNetProceed.AllowDBNull = false
                Me.columnPayDate.AllowDBNull = false
                ' Non-null and at most 2 characters, the same limit qTrnCode has further down.
                Me.columnReleaseControl.AllowDBNull = false
                Me.columnReleaseControl.MaxLength = 2
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnRecalcTran.AllowDBNull = false
                Me.columnServiceFee.AllowDBNull = false
                Me.columnSettFlag.AllowDBNull = false
                ' PaymentRef is also read-only and nullable, with a 20-character cap.
                Me.columnPaymentRef.ReadOnly = true
                Me.columnPaymentRef.MaxLength = 20
                Me.columnqVoucherID.AllowDBNull = false
                Me.columnqVoucherID.MaxLength = 100
                Me.columnUnitFaceValue.AllowDBNull = false
                Me.columnTranPrice.AllowDBNull = false
                Me.columnCostFC.AllowDBNull = false
                Me.columnCostSC.AllowDBNull = false
                Me.columnUPFrCharAmt.AllowDBNull = false
                Me.columnUPFrCharRate.AllowDBNull = false
                Me.columnValueDate.AllowDBNull = false
                Me.columnqfundCode.AllowDBNull = false
                Me.columnqfundCode.MaxLength = 15
                ' AgentCode gets only a length cap; with OriCode, FundName, TrnDesc and StockName
                ' below, it is among the String columns that may stay DBNull.
                Me.columnAgentCode.MaxLength = 50
                Me.columnqEventTrxID.AllowDBNull = false
                ' The key column is non-null, unique and limited to 19 characters, matching the
                ' primary-key constraint added above.
                Me.columnqEventTrxID.Unique = true
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqMasterID.AllowDBNull = false
                Me.columnqMasterID.MaxLength = 26
                Me.columnParcelID.AllowDBNull = false
                Me.columnParcelID.MaxLength = 50
                Me.columnSettleID.AllowDBNull = false
                Me.columnSettleID.MaxLength = 19
                Me.columnqEvtDeclareID.AllowDBNull = false
                Me.columnqEvtDeclareID.MaxLength = 20
                Me.columnqTrnCode.AllowDBNull = false
                Me.columnqTrnCode.MaxLength = 2
                Me.columnOriCode.MaxLength = 20
                Me.columnFundName.MaxLength = 350
                Me.columnTrnDesc.MaxLength = 30
                Me.columnUPFrCharRate1.AllowDBNull = false
                Me.columnStockName.MaxLength = 200
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_ClientViewTransRow() As sp_ClientViewTransRow
                ' Gives a typed detached row to fill field by field and then pass to the
                ' single-row Addsp_ClientViewTransRow overload; it is not in the table until then.
                Return CType(Me.NewRow,sp_ClientViewTransRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this for each new row, which guarantees that every row in Rows is
                ' the typed class that Item and the add methods cast to.
                Return New sp_ClientViewTransRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class the row type, which it uses when it builds typed row arrays
                ' for this table.
                Return GetType(sp_ClientViewTransRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
