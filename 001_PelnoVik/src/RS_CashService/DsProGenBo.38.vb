' Defines an in-memory typed table of 41 columns holding transaction rows: dates, money amounts,
' rates, flags, codes and names. InitClass creates the columns in a fixed order and sets their
' types, null rules, string lengths and a primary key on qEventTrxID. The positional add method
' and the table's ItemArray depend on that order. Typed members wrap the base DataTable for
' adding, creating, indexing and finding rows by key. Clone and InitVars keep the cached column
' fields pointing at the columns the table actually owns.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace RS_CashService
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class sp_ClientViewTransDataTable
        Inherits TypedTableBase(Of sp_ClientViewTransRow)
        
        ''' <summary>
        ''' Each column field caches a reference to one of this table's own DataColumn objects. It
        ''' is Nothing until InitClass or InitVars assigns it. Fields are listed in the same order
        ''' InitClass adds the columns, so AccDate is ItemArray index 0.
        ''' </summary>
        Private columnAccDate As DataColumn
        
        Private columnqBankAccNo As DataColumn
        
        Private columnOtherFee As DataColumn
        
        Private columnBaseCommAmt As DataColumn
        
        Private columnBaseCommRate As DataColumn
        
        Private columnCpgCommAmt As DataColumn
        
        Private columnCpgUpFrAmt As DataColumn
        
        ''' <summary>
        ''' CumUnits is the one Decimal column left nullable, and it is marked ReadOnly in
        ''' InitClass.
        ''' </summary>
        Private columnCumUnits As DataColumn
        
        Private columnfTranRefPrice As DataColumn
        
        Private columnVAT As DataColumn
        
        Private columnSCGrossProceed As DataColumn
        
        Private columnSCNetProceed As DataColumn
        
        Private columnPayDate As DataColumn
        
        Private columnReleaseControl As DataColumn
        
        Private columnReversalFlag As DataColumn
        
        Private columnRecalcTran As DataColumn
        
        Private columnServiceFee As DataColumn
        
        Private columnSettFlag As DataColumn
        
        ''' <summary>
        ''' PaymentRef is a nullable, ReadOnly string capped at 20 characters.
        ''' </summary>
        Private columnPaymentRef As DataColumn
        
        Private columnqVoucherID As DataColumn
        
        Private columnUnitFaceValue As DataColumn
        
        Private columnTranPrice As DataColumn
        
        Private columnCostFC As DataColumn
        
        Private columnCostSC As DataColumn
        
        Private columnUPFrCharAmt As DataColumn
        
        Private columnUPFrCharRate As DataColumn
        
        Private columnValueDate As DataColumn
        
        Private columnqfundCode As DataColumn
        
        Private columnAgentCode As DataColumn
        
        ''' <summary>
        ''' The key column: unique, non-null and at most 19 characters. It sits at ItemArray index
        ''' 29 ((74-16)/2 counting fields from AccDate at 0).
        ''' </summary>
        Private columnqEventTrxID As DataColumn
        
        Private columnqStockCode As DataColumn
        
        Private columnqMasterID As DataColumn
        
        Private columnParcelID As DataColumn
        
        Private columnSettleID As DataColumn
        
        Private columnqEvtDeclareID As DataColumn
        
        Private columnqTrnCode As DataColumn
        
        Private columnOriCode As DataColumn
        
        Private columnFundName As DataColumn
        
        Private columnTrnDesc As DataColumn
        
        ''' <summary>
        ''' This Double column is separate from UPFrCharRate and is also non-nullable; it sits at
        ''' index 39, just before StockName at 40.
        ''' </summary>
        Private columnUPFrCharRate1 As DataColumn
        
        Private columnStockName As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UPFrCharAmtColumn() As DataColumn
            Get
                ' Like every column property here, it returns the cached field instead of looking
                ' the column up by name. The result is whatever InitClass or InitVars last stored.
                Return Me.columnUPFrCharAmt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UPFrCharRateColumn() As DataColumn
            Get
                Return Me.columnUPFrCharRate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValueDateColumn() As DataColumn
            Get
                Return Me.columnValueDate
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qfundCodeColumn() As DataColumn
            Get
                Return Me.columnqfundCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AgentCodeColumn() As DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As DataColumn
            Get
                ' Column behind the primary key that FindByqEventTrxID searches.
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qStockCodeColumn() As DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qMasterIDColumn() As DataColumn
            Get
                Return Me.columnqMasterID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ParcelIDColumn() As DataColumn
            Get
                Return Me.columnParcelID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SettleIDColumn() As DataColumn
            Get
                Return Me.columnSettleID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qEvtDeclareIDColumn() As DataColumn
            Get
                Return Me.columnqEvtDeclareID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property qTrnCodeColumn() As DataColumn
            Get
                Return Me.columnqTrnCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OriCodeColumn() As DataColumn
            Get
                Return Me.columnOriCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FundNameColumn() As DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TrnDescColumn() As DataColumn
            Get
                Return Me.columnTrnDesc
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UPFrCharRate1Column() As DataColumn
            Get
                ' Kept apart from UPFrCharRateColumn; the two are distinct columns with distinct
                ' values.
                Return Me.columnUPFrCharRate1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StockNameColumn() As DataColumn
            Get
                Return Me.columnStockName
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count; hidden from designer property grids by
                ' Browsable(false).
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_ClientViewTransRow
            Get
                ' Casts the base row to the typed row. An index outside 0 to Count-1 fails inside
                ' Rows, not here.
                Return CType(Me.Rows(index),sp_ClientViewTransRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Four typed notifications, in before and after pairs: Changing with Changed, and Deleting
        ''' with Deleted. All four share one handler delegate type.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_ClientViewTransRowChanging As sp_ClientViewTransRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_ClientViewTransRowChanged As sp_ClientViewTransRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_ClientViewTransRowDeleting As sp_ClientViewTransRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event sp_ClientViewTransRowDeleted As sp_ClientViewTransRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addsp_ClientViewTransRow(ByVal row As sp_ClientViewTransRow)
            ' Adds a row built earlier, usually by Newsp_ClientViewTransRow. Rows.Add applies the
            ' same null and unique checks as the positional overload.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
            ' NewRow goes through NewRowFromBuilder, so this cast to the typed row succeeds. The
            ' row stays detached until Rows.Add below.
            Dim rowsp_ClientViewTransRow As sp_ClientViewTransRow = CType(Me.NewRow,sp_ClientViewTransRow)
            ' Values are positional and must match the column order from InitClass: AccDate at 0,
            ' qEventTrxID at 29, StockName at 40. Swapping two String arguments, say FundName and
            ' TrnDesc, would silently store each in the other's column unless a MaxLength limit
            ' rejects it.
            Dim columnValuesArray() As Object = New Object() {AccDate, qBankAccNo, OtherFee, BaseCommAmt, BaseCommRate, CpgCommAmt, CpgUpFrAmt, CumUnits, fTranRefPrice, VAT, SCGrossProceed, SCNetProceed, PayDate, ReleaseControl, ReversalFlag, RecalcTran, ServiceFee, SettFlag, PaymentRef, qVoucherID, UnitFaceValue, TranPrice, CostFC, CostSC, UPFrCharAmt, UPFrCharRate, ValueDate, qfundCode, AgentCode, qEventTrxID, qStockCode, qMasterID, ParcelID, SettleID, qEvtDeclareID, qTrnCode, OriCode, FundName, TrnDesc, UPFrCharRate1, StockName}
            ' Each value is checked against its column as it is set. A string longer than the
            ' column's MaxLength, for example 21 characters for qBankAccNo, makes this assignment
            ' fail before the row reaches the table.
            rowsp_ClientViewTransRow.ItemArray = columnValuesArray
            ' Rows.Add enforces AllowDBNull and the unique key. A second row with an existing
            ' qEventTrxID raises ConstraintException and is not added, so nothing is returned.
            Me.Rows.Add(rowsp_ClientViewTransRow)
            Return rowsp_ClientViewTransRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As sp_ClientViewTransRow
            ' Rows.Find needs the primary key set by the UniqueConstraint in InitClass. It matches
            ' on the single qEventTrxID value and returns Nothing when no row has that key.
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),sp_ClientViewTransRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema (columns and constraints, not rows) into a new
            ' instance made through CreateInstance.
            Dim cln As sp_ClientViewTransDataTable = CType(MyBase.Clone,sp_ClientViewTransDataTable)
            ' Rebinds the clone's column fields to the columns in the clone's own collection. The
            ' typed properties of the copy then describe the copy and never the source table.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base operations such as Clone create a table of this typed class instead of a
            ' plain DataTable.
            Return New sp_ClientViewTransDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name in the existing Columns collection without creating
            ' anything. It is used after the schema already exists, as in Clone. A name missing
            ' from the collection leaves its field Nothing.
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            ' Builds the schema from scratch. The Columns.Add order here fixes every column's
            ' ordinal and so the ItemArray layout that Addsp_ClientViewTransRow relies on.
            ' MappingType.Element makes each column serialize as an XML element.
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
            ' Passing true makes this unique constraint the table's primary key on qEventTrxID.
            ' FindByqEventTrxID and duplicate rejection in Rows.Add both depend on it.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
            ' Columns without an AllowDBNull = false line keep the default of allowing nulls.
            ' Those are CumUnits, PaymentRef, AgentCode, OriCode, FundName, TrnDesc and StockName.
            Me.columnAccDate.AllowDBNull = false
            Me.columnqBankAccNo.AllowDBNull = false
            ' MaxLength applies only to String columns; each later MaxLength line caps the number
            ' of characters stored.
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnOtherFee.AllowDBNull = false
            Me.columnBaseCommAmt.AllowDBNull = false
            Me.columnBaseCommRate.AllowDBNull = false
            Me.columnCpgCommAmt.AllowDBNull = false
            Me.columnCpgUpFrAmt.AllowDBNull = false
            ' Once a row is in the table, editing this ReadOnly column raises ReadOnlyException;
            ' it can still hold nulls.
            Me.columnCumUnits.ReadOnly = true
            Me.columnfTranRefPrice.AllowDBNull = false
            Me.columnVAT.AllowDBNull = false
            Me.columnSCGrossProceed.AllowDBNull = false
            Me.columnSCNetProceed.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnReleaseControl.AllowDBNull = false
            ' ReleaseControl is required but at most 2 characters; qTrnCode below has the same
            ' 2-character cap.
            Me.columnReleaseControl.MaxLength = 2
            Me.columnReversalFlag.AllowDBNull = false
            Me.columnRecalcTran.AllowDBNull = false
            Me.columnServiceFee.AllowDBNull = false
            Me.columnSettFlag.AllowDBNull = false
            ' PaymentRef combines ReadOnly with a 20-character cap and no null restriction.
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
            ' AgentCode is optional; it has only a length cap of 50.
            Me.columnAgentCode.MaxLength = 50
            ' Non-null, Unique and a 19-character cap together describe the key column. Unique
            ' agrees with the primary-key constraint added above.
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnqMasterID.AllowDBNull = false
            ' qMasterID allows 26 characters, unlike qEventTrxID and SettleID at 19.
            Me.columnqMasterID.MaxLength = 26
            Me.columnParcelID.AllowDBNull = false
            Me.columnParcelID.MaxLength = 50
            Me.columnSettleID.AllowDBNull = false
            Me.columnSettleID.MaxLength = 19
            Me.columnqEvtDeclareID.AllowDBNull = false
            Me.columnqEvtDeclareID.MaxLength = 20
            Me.columnqTrnCode.AllowDBNull = false
            Me.columnqTrnCode.MaxLength = 2
            ' OriCode, FundName, TrnDesc and StockName are optional descriptive strings, limited
            ' to 20, 350, 30 and 200 characters.
            Me.columnOriCode.MaxLength = 20
            Me.columnFundName.MaxLength = 350
            Me.columnTrnDesc.MaxLength = 30
            ' UPFrCharRate1 is required even though it is a second rate column next to
            ' UPFrCharRate.
            Me.columnUPFrCharRate1.AllowDBNull = false
            Me.columnStockName.MaxLength = 200
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newsp_ClientViewTransRow() As sp_ClientViewTransRow
            ' Returns a detached typed row with the table's schema. It does not belong to Rows
            ' until passed to Addsp_ClientViewTransRow, so Count is unchanged by this call.
            Return CType(Me.NewRow,sp_ClientViewTransRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this hook, which makes every row the table creates an
            ' sp_ClientViewTransRow. The casts in Newsp_ClientViewTransRow and
            ' Addsp_ClientViewTransRow depend on it.
            Return New sp_ClientViewTransRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Reports the typed row class to the base DataTable as the type of row this table
            ' holds.
            Return GetType(sp_ClientViewTransRow)
        End Function
        
    End Class
    
End Class
End Namespace
