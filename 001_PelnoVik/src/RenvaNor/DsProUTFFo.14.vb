' Keeps rows of the sp_UTFGetEditnReversalView shape in a strongly typed table of 29 columns
' nested in the DsProUTFFo data set, with typed column accessors, row creation, lookup, removal
' and change events. InitClass builds the schema in a fixed column order. The value-based add
' method depends on that order, and FindByqEventTrxID depends on the primary key set on
' qEventTrxID. InitVars looks the column fields up again by name, and Clone calls it on every copy
' so the accessors return the copy's own columns. The four row-change overrides let the base table
' act first, then forward each change to the matching typed event only when a handler is attached.
' Option Strict Off on this line allows implicit narrowing and late binding everywhere in the
' file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RenvaNor
    
    Partial Public Class DsProUTFFo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_UTFGetEditnReversalViewDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_UTFGetEditnReversalViewRow)
            
            ''' <summary>
            ''' Each column accessor returns the field that InitClass or InitVars last set, so on a
            ''' cloned table it yields the clone's column rather than the source's; like every
            ''' column except TrnDesc, CpgUpFrAmt rejects DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            ''' <summary>
            ''' BaseCommRate is typed Double, as are TranPrice and UPFrCharRate, while the money
            ''' amounts around it are Decimal, so rates and amounts differ in precision and
            ''' rounding.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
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
            
            ''' <summary>
            ''' VAT is a non-null Decimal; a row cannot be added while this column still holds
            ''' DBNull.
            ''' </summary>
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            ''' <summary>
            ''' qCPCode, qBankAccNo and ContractNote each accept at most 20 characters; a longer
            ''' string is rejected with an ArgumentException at the moment it is assigned.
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
            
            ''' <summary>
            ''' Remarks has no practical length cap but must not be DBNull, so callers with no
            ''' remark pass an empty string.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' ServiceFee is a non-null Decimal with no length or range limit beyond what Decimal
            ''' can hold.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            ''' <summary>
            ''' TrnDesc is the only column that allows DBNull, and because it is read-only it can
            ''' only be given a value before the row joins the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every row in the collection, including rows marked deleted that have not been
            ''' accepted yet; Browsable(false) keeps it out of designer property grids.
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
            ''' Index is zero-based within Rows; an index outside 0 to Count minus 1 throws
            ''' IndexOutOfRangeException, and a row in the Deleted state is still returned but
            ''' throws when its current values are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetEditnReversalViewRow
                Get
                    Return CType(Me.Rows(index),sp_UTFGetEditnReversalViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Changing is raised before the change is committed, so a handler that throws stops
            ''' the add or edit from being applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetEditnReversalViewRowChanging As sp_UTFGetEditnReversalViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetEditnReversalViewRowChanged As sp_UTFGetEditnReversalViewRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting is raised while the row still holds its values, the last point where a
            ''' handler can read them normally.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetEditnReversalViewRowDeleting As sp_UTFGetEditnReversalViewRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_UTFGetEditnReversalViewRowDeleted As sp_UTFGetEditnReversalViewRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to any table,
            ''' otherwise Rows.Add throws an ArgumentException; the null, uniqueness and length
            ''' rules are checked here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetEditnReversalViewRow(ByVal row As sp_UTFGetEditnReversalViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Arguments map by position to the columns in the order InitClass creates them, so
            ''' reordering columns there silently shifts values here; a duplicate qEventTrxID throws
            ''' ConstraintException and an over-long string throws ArgumentException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UTFGetEditnReversalViewRow(ByVal qEventTrxID As String, ByVal qFundCode As String, ByVal FundPrefixMap As String, ByVal FundName As String, ByVal qStockCode As String, ByVal AgentCode As String, ByVal qTrnCode As String, ByVal UnitFaceValue As Decimal, ByVal TranPrice As Double, ByVal SCGrossProceed As Decimal, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal UPFrCharRate As Double, ByVal UPFrCharAmt As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal OtherFee As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal VAT As Decimal, ByVal TranExpenses As Decimal, ByVal SCNetProceed As Decimal, ByVal qCPCode As String, ByVal qBankAccNo As String, ByVal ContractNote As String, ByVal Remarks As String, ByVal ServiceFee As Decimal, ByVal TrnDesc As String) As sp_UTFGetEditnReversalViewRow
                ' NewRow returns the typed row class because NewRowFromBuilder creates it, which
                ' is why this cast succeeds.
                Dim rowsp_UTFGetEditnReversalViewRow As sp_UTFGetEditnReversalViewRow = CType(Me.NewRow,sp_UTFGetEditnReversalViewRow)
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qFundCode, FundPrefixMap, FundName, qStockCode, AgentCode, qTrnCode, UnitFaceValue, TranPrice, SCGrossProceed, TradeDate, ValueDate, PayDate, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, OtherFee, BaseCommRate, BaseCommAmt, CpgCommAmt, VAT, TranExpenses, SCNetProceed, qCPCode, qBankAccNo, ContractNote, Remarks, ServiceFee, TrnDesc}
                ' Values must be set while the row is still detached, because qTrnCode and TrnDesc
                ' are read-only and accept writes only before the row is added; for example,
                ' setting qTrnCode later through the row throws ReadOnlyException.
                rowsp_UTFGetEditnReversalViewRow.ItemArray = columnValuesArray
                ' Adding enforces the non-null and unique rules; if one fails, the exception
                ' propagates and the row is not part of the table.
                Me.Rows.Add(rowsp_UTFGetEditnReversalViewRow)
                Return rowsp_UTFGetEditnReversalViewRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As sp_UTFGetEditnReversalViewRow
                ' Rows.Find searches the primary key that Constraint1 sets on qEventTrxID and
                ' returns Nothing when no row matches; string comparison follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),sp_UTFGetEditnReversalViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema and constraints but no rows, creating the new
                ' table through CreateInstance so this cast to the typed table holds.
                Dim cln As sp_UTFGetEditnReversalViewDataTable = CType(MyBase.Clone,sp_UTFGetEditnReversalViewDataTable)
                ' Without this step the clone's column fields would not refer to the clone's own
                ' columns, so accessors such as VATColumn would not describe the copy.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a new empty table of this type, such
                ' as during Clone.
                Return New sp_UTFGetEditnReversalViewDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is found by column name; if a name is missing from Columns, the
                ' lookup yields Nothing and the matching accessor returns Nothing without raising
                ' an error.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this exact order, which defines each column's position in
                ' ItemArray and therefore the argument order of the value-based add method.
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
                ' Passing True as the last argument makes qEventTrxID the table's primary key,
                ' which Rows.Find in FindByqEventTrxID requires; duplicate keys throw
                ' ConstraintException when a row is added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqEventTrxID}, true))
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.Unique = true
                ' MaxLength is checked whenever a string is assigned, so a 20-character
                ' qEventTrxID is rejected while a 19-character one is accepted.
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
                ' Read-only applies only once a row belongs to the table, so the value must come
                ' from the add method or be set on a detached row before it is added.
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
                ' A length of Integer.MaxValue lifts the practical length limit on Remarks, while
                ' AllowDBNull False still requires a value, which may be an empty string.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnServiceFee.AllowDBNull = false
                ' TrnDesc keeps the default AllowDBNull of True, so a row can be added without
                ' setting it, yet it is read-only after the row joins the table.
                Me.columnTrnDesc.ReadOnly = true
                Me.columnTrnDesc.MaxLength = 30
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UTFGetEditnReversalViewRow() As sp_UTFGetEditnReversalViewRow
                ' The returned row is detached and every column starts as DBNull; all columns
                ' except TrnDesc must be filled before adding it, or NoNullAllowedException is
                ' thrown.
                Return CType(Me.NewRow,sp_UTFGetEditnReversalViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this for every row it creates, including rows made by
                ' NewRow and rows loaded into the table, so each row is of the typed class.
                Return New sp_UTFGetEditnReversalViewRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Reports the typed row class to the base table, which uses it when it needs an
                ' array or instance of this table's rows.
                Return GetType(sp_UTFGetEditnReversalViewRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so subscribers to the plain DataTable RowChanged
                ' event are notified before the typed event.
                MyBase.OnRowChanged(e)
                ' The check skips building the typed event arguments when no handler is attached.
                If (Not (Me.sp_UTFGetEditnReversalViewRowChangedEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetEditnReversalViewRowChanged(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs before the typed Changing event; an exception from either
                ' one prevents the proposed change.
                MyBase.OnRowChanging(e)
                If (Not (Me.sp_UTFGetEditnReversalViewRowChangingEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetEditnReversalViewRowChanging(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers of the typed event
                ' cannot read its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.sp_UTFGetEditnReversalViewRowDeletedEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetEditnReversalViewRowDeleted(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires before the row state changes, giving handlers a last chance to
                ' read the row's values or throw to stop the deletion.
                MyBase.OnRowDeleting(e)
                If (Not (Me.sp_UTFGetEditnReversalViewRowDeletingEvent) Is Nothing) Then
                    RaiseEvent sp_UTFGetEditnReversalViewRowDeleting(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removesp_UTFGetEditnReversalViewRow(ByVal row As sp_UTFGetEditnReversalViewRow)
                ' Removal drops the row from the collection outright rather than marking it
                ' deleted, so the row no longer appears in GetChanges and a later data adapter
                ' update sends no delete for it.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
