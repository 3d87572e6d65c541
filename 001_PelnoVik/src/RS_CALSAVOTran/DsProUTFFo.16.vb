' Holds part of a strongly typed in-memory table for rows shaped like a stored procedure's result.
' Each row is keyed by a non-null, unique event transaction ID and carries fund, stock, agent,
' price, charge, commission, tax and settlement values. InitClass builds the 29 columns and their
' rules on a fresh table, while InitVars re-reads existing columns by name into the cached fields,
' as after Clone. The column properties and the typed indexer, add, find and remove members all
' work through those cached fields and the base Rows collection. NewRowFromBuilder makes every row
' the table creates an instance of the typed row class, which is what lets the casts elsewhere
' succeed, and base row events are passed on as typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_CALSAVOTran
Partial Public Class DsProUTFFo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_UTFGetEditnReversalViewDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetEditnReversalViewRow)
        
        ''' <summary>
        ''' Returns the cached column object rather than looking it up by name; the field stays
        ''' Nothing until InitClass or InitVars has assigned it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgUpFrAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Like the other column accessors, this returns the same DataColumn instance on each call,
        ''' so it can index a row directly, as in row(table.OtherFeeColumn), without a string
        ''' lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherFee
            End Get
        End Property
        
        ''' <summary>
        ''' The rate columns, this one included, are Double while the matching amount columns are
        ''' Decimal; in Visual Basic a Double times a Decimal yields a Double, so storing such a
        ''' product back in an amount column converts it again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommRate
            End Get
        End Property
        
        ''' <summary>
        ''' InitClass marks this amount column non-nullable, so with constraints enforced the table
        ''' rejects a row that leaves it as DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BaseCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaseCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CpgCommAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpgCommAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TranExpensesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranExpenses
            End Get
        End Property
        
        ''' <summary>
        ''' The net proceed is stored as given; no expression column derives it from the gross
        ''' proceed and the charge columns, so callers must keep these values consistent themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCNetProceed
            End Get
        End Property
        
        ''' <summary>
        ''' Backed by a String column capped at 20 characters in InitClass, the same cap as the bank
        ''' account number and contract note columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qBankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqBankAccNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContractNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContractNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrnDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrnDesc
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted until their changes are accepted;
        ''' Browsable(false) keeps this property out of designer property lists.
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
        ''' Casts the row at the given zero-based position; an index outside 0 to Count - 1 makes
        ''' the Rows indexer throw. The cast does not fail for rows this table creates, because
        ''' NewRowFromBuilder returns the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetEditnReversalViewRow
            Get
                Return CType(Me.Rows(index),sp_UTFGetEditnReversalViewRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror RowChanging, RowChanged, RowDeleting and RowDeleted; each
        ''' is raised only from the matching override below, after the base handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetEditnReversalViewRowChanging As sp_UTFGetEditnReversalViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetEditnReversalViewRowChanged As sp_UTFGetEditnReversalViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetEditnReversalViewRowDeleting As sp_UTFGetEditnReversalViewRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event sp_UTFGetEditnReversalViewRowDeleted As sp_UTFGetEditnReversalViewRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, for example through
        ''' Newsp_UTFGetEditnReversalViewRow, and not yet attached. A row of another table, a row
        ''' already in a table, a duplicate qEventTrxID or a null in a non-nullable column makes
        ''' Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_UTFGetEditnReversalViewRow(ByVal row As sp_UTFGetEditnReversalViewRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call and returns it for further use. The date
        ''' and number parameters are value types, so they can't carry DBNull into the required
        ''' columns through this overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_UTFGetEditnReversalViewRow(ByVal qEventTrxID As String, ByVal qFundCode As String, ByVal FundPrefixMap As String, ByVal FundName As String, ByVal qStockCode As String, ByVal AgentCode As String, ByVal qTrnCode As String, ByVal UnitFaceValue As Decimal, ByVal TranPrice As Double, ByVal SCGrossProceed As Decimal, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal UPFrCharRate As Double, ByVal UPFrCharAmt As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal OtherFee As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal VAT As Decimal, ByVal TranExpenses As Decimal, ByVal SCNetProceed As Decimal, ByVal qCPCode As String, ByVal qBankAccNo As String, ByVal ContractNote As String, ByVal Remarks As String, ByVal ServiceFee As Decimal, ByVal TrnDesc As String) As sp_UTFGetEditnReversalViewRow
            ' NewRow goes through NewRowFromBuilder, so the result is already the typed row class
            ' and the cast succeeds; the row stays detached until Rows.Add below.
            Dim rowsp_UTFGetEditnReversalViewRow As sp_UTFGetEditnReversalViewRow = CType(Me.NewRow,sp_UTFGetEditnReversalViewRow)
            ' The array order must match the order in which InitClass adds the columns, because
            ' ItemArray assigns values by position: the first element goes to qEventTrxID, the
            ' eighth (UnitFaceValue) to the eighth column and the last to TrnDesc. Adding a column
            ' in InitClass without changing this array would shift every later value into the
            ' wrong column.
            Dim columnValuesArray() As Object = New Object() {qEventTrxID, qFundCode, FundPrefixMap, FundName, qStockCode, AgentCode, qTrnCode, UnitFaceValue, TranPrice, SCGrossProceed, TradeDate, ValueDate, PayDate, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, OtherFee, BaseCommRate, BaseCommAmt, CpgCommAmt, VAT, TranExpenses, SCNetProceed, qCPCode, qBankAccNo, ContractNote, Remarks, ServiceFee, TrnDesc}
            ' The row is still detached here, so the read-only qTrnCode and TrnDesc columns accept
            ' their values; once the row is in the table they can no longer be set.
            rowsp_UTFGetEditnReversalViewRow.ItemArray = columnValuesArray
            ' Attaching applies the key, null and length rules from InitClass. For example, a
            ' second row with the same qEventTrxID, or one whose qEventTrxID is 20 characters long
            ' against a MaxLength of 19, is rejected, and the method throws before returning.
            Me.Rows.Add(rowsp_UTFGetEditnReversalViewRow)
            Return rowsp_UTFGetEditnReversalViewRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by the primary key that InitClass sets on qEventTrxID; because that key
        ''' is unique there is at most one match, and the result is Nothing when no row has the
        ''' given ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As sp_UTFGetEditnReversalViewRow
            Return CType(Me.Rows.Find(New Object() {qEventTrxID}),sp_UTFGetEditnReversalViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds an empty instance through CreateInstance and copies the schema
            ' into it. InitVars then re-reads the clone's columns by name, so the column
            ' properties on the clone return that table's own columns rather than whatever the
            ' fields held before.
            Dim cln As sp_UTFGetEditnReversalViewDataTable = CType(MyBase.Clone,sp_UTFGetEditnReversalViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class when it needs a fresh, empty table of the same type, as in Clone
        ''' and Copy, so those results can be cast back to this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_UTFGetEditnReversalViewDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds each cached column field to the column of the same name in the existing Columns
        ''' collection without creating or changing any column. A name that isn't present leaves its
        ''' field Nothing, so these strings must match the names InitClass uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnFundPrefixMap = MyBase.Columns("FundPrefixMap")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnAgentCode = MyBase.Columns("AgentCode")
            Me.columnqTrnCode = MyBase.Columns("qTrnCode")
            Me.columnUnitFaceValue = MyBase.Columns("UnitFaceValue")
            Me.columnTranPrice = MyBase.Columns("TranPrice")
            Me.columnSCGrossProceed = MyBase.Columns("SCGrossProceed")
            Me.columnTradeDate = MyBase.Columns("TradeDate")
            Me.columnValueDate = MyBase.Columns("ValueDate")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnUPFrCharRate = MyBase.Columns("UPFrCharRate")
            Me.columnUPFrCharAmt = MyBase.Columns("UPFrCharAmt")
            Me.columnCpgUpFrAmt = MyBase.Columns("CpgUpFrAmt")
            Me.columnOtherFee = MyBase.Columns("OtherFee")
            Me.columnBaseCommRate = MyBase.Columns("BaseCommRate")
            Me.columnBaseCommAmt = MyBase.Columns("BaseCommAmt")
            Me.columnCpgCommAmt = MyBase.Columns("CpgCommAmt")
            Me.columnVAT = MyBase.Columns("VAT")
            Me.columnTranExpenses = MyBase.Columns("TranExpenses")
            Me.columnSCNetProceed = MyBase.Columns("SCNetProceed")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqBankAccNo = MyBase.Columns("qBankAccNo")
            Me.columnContractNote = MyBase.Columns("ContractNote")
            Me.columnRemarks = MyBase.Columns("Remarks")
            Me.columnServiceFee = MyBase.Columns("ServiceFee")
            Me.columnTrnDesc = MyBase.Columns("TrnDesc")
        End Sub
        
        ''' <summary>
        ''' Creates the schema from nothing: it adds the 29 columns in a fixed order, then applies
        ''' the key, nullability, read-only and length rules. Addsp_UTFGetEditnReversalViewRow
        ''' relies on this column order, so columns must only be added or moved together with that
        ''' method's value array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Passing Nothing as the expression makes a plain stored column, and
            ' MappingType.Element writes it as a child element when the table is serialized to
            ' XML.
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnFundPrefixMap = New Global.System.Data.DataColumn("FundPrefixMap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundPrefixMap)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnAgentCode = New Global.System.Data.DataColumn("AgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentCode)
            Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrnCode)
            Me.columnUnitFaceValue = New Global.System.Data.DataColumn("UnitFaceValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitFaceValue)
            Me.columnTranPrice = New Global.System.Data.DataColumn("TranPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranPrice)
            Me.columnSCGrossProceed = New Global.System.Data.DataColumn("SCGrossProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCGrossProceed)
            ' The three date columns use Date, and the matching parameters of the add overload are
            ' Date too, so a row added through that overload carries a date value in all three.
            Me.columnTradeDate = New Global.System.Data.DataColumn("TradeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTradeDate)
            Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValueDate)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnUPFrCharRate = New Global.System.Data.DataColumn("UPFrCharRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPFrCharRate)
            Me.columnUPFrCharAmt = New Global.System.Data.DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPFrCharAmt)
            Me.columnCpgUpFrAmt = New Global.System.Data.DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgUpFrAmt)
            Me.columnOtherFee = New Global.System.Data.DataColumn("OtherFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherFee)
            Me.columnBaseCommRate = New Global.System.Data.DataColumn("BaseCommRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommRate)
            Me.columnBaseCommAmt = New Global.System.Data.DataColumn("BaseCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaseCommAmt)
            Me.columnCpgCommAmt = New Global.System.Data.DataColumn("CpgCommAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpgCommAmt)
            Me.columnVAT = New Global.System.Data.DataColumn("VAT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVAT)
            Me.columnTranExpenses = New Global.System.Data.DataColumn("TranExpenses", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranExpenses)
            Me.columnSCNetProceed = New Global.System.Data.DataColumn("SCNetProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCNetProceed)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqBankAccNo = New Global.System.Data.DataColumn("qBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqBankAccNo)
            Me.columnContractNote = New Global.System.Data.DataColumn("ContractNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNote)
            Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemarks)
            Me.columnServiceFee = New Global.System.Data.DataColumn("ServiceFee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceFee)
            Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrnDesc)
            ' The last argument True makes this unique constraint the table's primary key, which
            ' is what Rows.Find in FindByqEventTrxID searches. While constraints are enforced,
            ' adding a row whose qEventTrxID matches an existing one throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
            ' Together with the primary key, these settings mean qEventTrxID must be present,
            ' different in each row and at most 19 characters long.
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.Unique = true
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnFundPrefixMap.AllowDBNull = false
            Me.columnFundPrefixMap.MaxLength = 20
            Me.columnFundName.AllowDBNull = false
            Me.columnFundName.MaxLength = 350
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnAgentCode.AllowDBNull = false
            Me.columnAgentCode.MaxLength = 50
            Me.columnqTrnCode.AllowDBNull = false
            ' qTrnCode is read-only and non-nullable, so its value has to be supplied before the
            ' row is added and can't be edited afterwards; only this column and TrnDesc are
            ' read-only.
            Me.columnqTrnCode.ReadOnly = true
            Me.columnqTrnCode.MaxLength = 30
            Me.columnUnitFaceValue.AllowDBNull = false
            Me.columnTranPrice.AllowDBNull = false
            Me.columnSCGrossProceed.AllowDBNull = false
            Me.columnTradeDate.AllowDBNull = false
            Me.columnValueDate.AllowDBNull = false
            Me.columnPayDate.AllowDBNull = false
            Me.columnUPFrCharRate.AllowDBNull = false
            Me.columnUPFrCharAmt.AllowDBNull = false
            Me.columnCpgUpFrAmt.AllowDBNull = false
            Me.columnOtherFee.AllowDBNull = false
            Me.columnBaseCommRate.AllowDBNull = false
            Me.columnBaseCommAmt.AllowDBNull = false
            Me.columnCpgCommAmt.AllowDBNull = false
            Me.columnVAT.AllowDBNull = false
            Me.columnTranExpenses.AllowDBNull = false
            Me.columnSCNetProceed.AllowDBNull = false
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnqBankAccNo.AllowDBNull = false
            Me.columnqBankAccNo.MaxLength = 20
            Me.columnContractNote.AllowDBNull = false
            Me.columnContractNote.MaxLength = 20
            Me.columnRemarks.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so Remarks has no practical length limit. The
            ' non-null rule still applies, although an empty string passes it.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnServiceFee.AllowDBNull = false
            ' TrnDesc is given no AllowDBNull = false, so it is the only column that may stay
            ' DBNull. Because it is read-only, whatever it holds when the row is added, DBNull
            ' included, stays fixed.
            Me.columnTrnDesc.ReadOnly = true
            Me.columnTrnDesc.MaxLength = 30
        End Sub
        
        ''' <summary>
        ''' The new row is detached, and every column starts as DBNull because none has a default
        ''' value. All 28 non-nullable columns must be set before the row is passed to
        ''' Addsp_UTFGetEditnReversalViewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_UTFGetEditnReversalViewRow() As sp_UTFGetEditnReversalViewRow
            Return CType(Me.NewRow,sp_UTFGetEditnReversalViewRow)
        End Function
        
        ''' <summary>
        ''' Called by NewRow and whenever the base table materializes a row, such as when rows are
        ''' loaded. Returning the typed class here is what makes each CType to
        ''' sp_UTFGetEditnReversalViewRow in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_UTFGetEditnReversalViewRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it creates arrays of
        ''' rows, for example the results of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_UTFGetEditnReversalViewRow)
        End Function
        
        ''' <summary>
        ''' Each of the four overrides calls the base method first, so handlers of the untyped event
        ''' run before the typed one. The typed event is raised only when at least one handler is
        ''' attached, and e.Action passes through unchanged, for example Add, Change or Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' This is the backing delegate field Visual Basic declares for the event; testing it
            ' for Nothing skips building the event arguments when no handler is attached.
            If (Not (Me.sp_UTFGetEditnReversalViewRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetEditnReversalViewRowChanged(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is applied, so a handler that throws here stops the change from
        ''' being made.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_UTFGetEditnReversalViewRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetEditnReversalViewRowChanging(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after the deletion has happened, so handlers see a row already marked deleted or
        ''' removed rather than one they can still edit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_UTFGetEditnReversalViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetEditnReversalViewRowDeleted(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the deletion, while a handler can still read the row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_UTFGetEditnReversalViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_UTFGetEditnReversalViewRowDeleting(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of leaving it marked
        ''' Deleted, so a later save of this table's changes has nothing to delete for it; the
        ''' deleting and deleted events above still fire. The row must belong to this table,
        ''' otherwise Remove throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removesp_UTFGetEditnReversalViewRow(ByVal row As sp_UTFGetEditnReversalViewRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
