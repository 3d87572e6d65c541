' Defines a typed in-memory table with 31 columns, keyed by qEventTrxID through a primary-key
' unique constraint. InitClass builds each column with its type, nullability and length limit, and
' stores it in a field. InitVars reassigns those fields by name after Clone, and each column
' property just returns its field. Rows come in through the two Add overloads or
' Newsp_UTFGetEditnReversalViewRow, and are read by position through Item or by key through
' FindByqEventTrxID. The three row-event overrides run the base DataTable handling first, then
' re-raise the change with the row cast to the typed row class.
Option Strict Off
Option Explicit On



Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class sp_UTFGetEditnReversalViewDataTable
            Inherits TypedTableBase(Of sp_UTFGetEditnReversalViewRow)
            
            ''' <summary>
            ''' Returns the field set by InitClass or, after Clone, by InitVars; if InitVars ran on
            ''' a table with no column named CpgUpFrAmt, the lookup by name gives Nothing and so
            ''' does this property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgUpFrAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgUpFrAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OtherFeeColumn() As DataColumn
                Get
                    Return Me.columnOtherFee
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass types BaseCommRate as Double while BaseCommAmt is Decimal, so arithmetic
            ''' that mixes the two needs an explicit conversion between floating and fixed-point
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommRateColumn() As DataColumn
                Get
                    Return Me.columnBaseCommRate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseCommAmtColumn() As DataColumn
                Get
                    Return Me.columnBaseCommAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CpgCommAmtColumn() As DataColumn
                Get
                    Return Me.columnCpgCommAmt
                End Get
            End Property
            
            ''' <summary>
            ''' VAT is a non-null Decimal column; like every amount column here it has no MaxLength,
            ''' because length limits only apply to String columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VATColumn() As DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TranExpensesColumn() As DataColumn
                Get
                    Return Me.columnTranExpenses
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetProceedColumn() As DataColumn
                Get
                    Return Me.columnSCNetProceed
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBankAccNoColumn() As DataColumn
                Get
                    Return Me.columnqBankAccNo
                End Get
            End Property
            
            ''' <summary>
            ''' ContractNote is limited to 20 characters and may not be DBNull, so each row needs
            ''' some string value here, even an empty one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContractNoteColumn() As DataColumn
                Get
                    Return Me.columnContractNote
                End Get
            End Property
            
            ''' <summary>
            ''' Remarks may not be DBNull, but InitClass sets its MaxLength to Int32.MaxValue, so in
            ''' practice the length is unbounded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ServiceFeeColumn() As DataColumn
                Get
                    Return Me.columnServiceFee
                End Get
            End Property
            
            ''' <summary>
            ''' TrnDesc is the only column InitClass leaves nullable. It is also one of only two
            ''' ReadOnly columns, the other being qTrnCode.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrnDescColumn() As DataColumn
                Get
                    Return Me.columnTrnDesc
                End Get
            End Property
            
            ''' <summary>
            ''' SettCurrency rejects any string longer than 3 characters, and it may not be DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettCurrencyColumn() As DataColumn
                Get
                    Return Me.columnSettCurrency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SCNetInvAmtColumn() As DataColumn
                Get
                    Return Me.columnSCNetInvAmt
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows in the Deleted state until AcceptChanges removes them,
            ''' so this can be larger than the number of live rows.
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
            ''' The index is zero-based over Rows. An index outside 0 to Count - 1 throws
            ''' IndexOutOfRangeException from the row collection, and the cast always succeeds
            ''' because NewRowFromBuilder only builds typed rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_UTFGetEditnReversalViewRow
                Get
                    Return CType(Me.Rows(index),sp_UTFGetEditnReversalViewRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Adds a row already created by this table's NewRow or
            ''' Newsp_UTFGetEditnReversalViewRow. Rows.Add raises an exception if the row already
            ''' belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_UTFGetEditnReversalViewRow(ByVal row As sp_UTFGetEditnReversalViewRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call. The 31 parameters must stay in the same
            ''' order as the columns added in InitClass, because they are copied into the row by
            ''' position, not by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addsp_UTFGetEditnReversalViewRow(ByVal qEventTrxID As String, ByVal qFundCode As String, ByVal FundPrefixMap As String, ByVal FundName As String, ByVal qStockCode As String, ByVal AgentCode As String, ByVal qTrnCode As String, ByVal UnitFaceValue As Decimal, ByVal TranPrice As Double, ByVal SCGrossProceed As Decimal, ByVal TradeDate As Date, ByVal ValueDate As Date, ByVal PayDate As Date, ByVal UPFrCharRate As Double, ByVal UPFrCharAmt As Decimal, ByVal CpgUpFrAmt As Decimal, ByVal OtherFee As Decimal, ByVal BaseCommRate As Double, ByVal BaseCommAmt As Decimal, ByVal CpgCommAmt As Decimal, ByVal VAT As Decimal, ByVal TranExpenses As Decimal, ByVal SCNetProceed As Decimal, ByVal qCPCode As String, ByVal qBankAccNo As String, ByVal ContractNote As String, ByVal Remarks As String, ByVal ServiceFee As Decimal, ByVal TrnDesc As String, ByVal SettCurrency As String, ByVal SCNetInvAmt As Decimal) As sp_UTFGetEditnReversalViewRow
                ' NewRow builds the row through NewRowFromBuilder, so the object is already a
                ' typed row and this CType cannot fail.
                Dim rowsp_UTFGetEditnReversalViewRow As sp_UTFGetEditnReversalViewRow = CType(Me.NewRow,sp_UTFGetEditnReversalViewRow)
                ' Position in this array decides the column: for example index 0 goes to
                ' qEventTrxID, index 7 to UnitFaceValue, index 13 to UPFrCharRate and index 30 to
                ' SCNetInvAmt. Reordering either this list or InitClass without the other would
                ' store values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {qEventTrxID, qFundCode, FundPrefixMap, FundName, qStockCode, AgentCode, qTrnCode, UnitFaceValue, TranPrice, SCGrossProceed, TradeDate, ValueDate, PayDate, UPFrCharRate, UPFrCharAmt, CpgUpFrAmt, OtherFee, BaseCommRate, BaseCommAmt, CpgCommAmt, VAT, TranExpenses, SCNetProceed, qCPCode, qBankAccNo, ContractNote, Remarks, ServiceFee, TrnDesc, SettCurrency, SCNetInvAmt}
                ' ItemArray writes each value into the column with the same ordinal. Values are
                ' converted to the column types, and MaxLength is checked here, so a 16-character
                ' qFundCode fails against its limit of 15.
                rowsp_UTFGetEditnReversalViewRow.ItemArray = columnValuesArray
                ' Adding the row is where the key is enforced. If a row with qEventTrxID "A1"
                ' already exists, adding a second "A1" raises a ConstraintException while
                ' constraints are enforced, and the new row stays out of the table.
                Me.Rows.Add(rowsp_UTFGetEditnReversalViewRow)
                ' Returns the same row object that was added, so later edits to it change the
                ' table's data directly.
                Return rowsp_UTFGetEditnReversalViewRow
            End Function
            
            ''' <summary>
            ''' Works only because the constraint in InitClass makes qEventTrxID the primary key;
            ''' without a primary key Rows.Find throws MissingPrimaryKeyException. Returns Nothing
            ''' when no row has the given key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqEventTrxID(ByVal qEventTrxID As String) As sp_UTFGetEditnReversalViewRow
                ' The key is wrapped in a one-element array to match the one-column primary key.
                ' String matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qEventTrxID}),sp_UTFGetEditnReversalViewRow)
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema and constraints but no rows, and makes the new
            ''' table through CreateInstance.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As sp_UTFGetEditnReversalViewDataTable = CType(MyBase.Clone,sp_UTFGetEditnReversalViewDataTable)
                ' Without this call, the column properties of the clone could return the original
                ' table's DataColumn objects or Nothing. InitVars points each field at the clone's
                ' own column with the same name.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base Clone and Copy create this typed table rather than a plain DataTable,
            ''' which the CType in Clone depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New sp_UTFGetEditnReversalViewDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every column field by name to a column already in the collection. It is for
            ''' a table whose columns already exist, as after Clone, and unlike InitClass it adds
            ''' nothing and sets no constraints.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                Me.columnSettCurrency = MyBase.Columns("SettCurrency")
                Me.columnSCNetInvAmt = MyBase.Columns("SCNetInvAmt")
            End Sub
            
            ''' <summary>
            ''' Builds the schema once for a new table. The order of the Columns.Add calls sets each
            ''' column's ordinal, which the array in the Add overload must match.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' All columns use MappingType.Element, so in XML each value is written as a child
                ' element, not as an attribute.
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnFundPrefixMap = New DataColumn("FundPrefixMap", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundPrefixMap)
                Me.columnFundName = New DataColumn("FundName", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnFundName)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnAgentCode = New DataColumn("AgentCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentCode)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnUnitFaceValue = New DataColumn("UnitFaceValue", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUnitFaceValue)
                Me.columnTranPrice = New DataColumn("TranPrice", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranPrice)
                Me.columnSCGrossProceed = New DataColumn("SCGrossProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCGrossProceed)
                Me.columnTradeDate = New DataColumn("TradeDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTradeDate)
                Me.columnValueDate = New DataColumn("ValueDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnPayDate = New DataColumn("PayDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnPayDate)
                Me.columnUPFrCharRate = New DataColumn("UPFrCharRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharRate)
                Me.columnUPFrCharAmt = New DataColumn("UPFrCharAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnUPFrCharAmt)
                Me.columnCpgUpFrAmt = New DataColumn("CpgUpFrAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgUpFrAmt)
                Me.columnOtherFee = New DataColumn("OtherFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnOtherFee)
                Me.columnBaseCommRate = New DataColumn("BaseCommRate", GetType(Double), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommRate)
                Me.columnBaseCommAmt = New DataColumn("BaseCommAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseCommAmt)
                Me.columnCpgCommAmt = New DataColumn("CpgCommAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnCpgCommAmt)
                Me.columnVAT = New DataColumn("VAT", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnTranExpenses = New DataColumn("TranExpenses", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTranExpenses)
                Me.columnSCNetProceed = New DataColumn("SCNetProceed", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetProceed)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqBankAccNo = New DataColumn("qBankAccNo", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqBankAccNo)
                Me.columnContractNote = New DataColumn("ContractNote", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnContractNote)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnServiceFee = New DataColumn("ServiceFee", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnServiceFee)
                Me.columnTrnDesc = New DataColumn("TrnDesc", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnSettCurrency = New DataColumn("SettCurrency", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSettCurrency)
                Me.columnSCNetInvAmt = New DataColumn("SCNetInvAmt", GetType(Decimal), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnSCNetInvAmt)
                ' The final True makes this unique constraint the table's primary key, which
                ' FindByqEventTrxID relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqEventTrxID}, true))
                ' Key values can be neither DBNull nor duplicates, and are at most 19 characters
                ' long.
                Me.columnqEventTrxID.AllowDBNull = false
                ' This marks the same single-column uniqueness that Constraint1 already enforces,
                ' so both descriptions of the key agree.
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
                ' Once a row is attached to the table, assigning qTrnCode throws
                ' ReadOnlyException. The value has to come in when the row is first filled or
                ' loaded.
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
                ' Int32.MaxValue is the largest MaxLength allowed, so no Remarks value is rejected
                ' for its length.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnServiceFee.AllowDBNull = false
                ' TrnDesc is ReadOnly like qTrnCode but, unlike it, has no AllowDBNull = false, so
                ' rows may leave it as DBNull.
                Me.columnTrnDesc.ReadOnly = true
                Me.columnTrnDesc.MaxLength = 30
                Me.columnSettCurrency.AllowDBNull = false
                Me.columnSettCurrency.MaxLength = 3
                Me.columnSCNetInvAmt.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. It becomes part of the table only
            ''' after being passed to Addsp_UTFGetEditnReversalViewRow, and until then the
            ''' constraints are not checked against other rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_UTFGetEditnReversalViewRow() As sp_UTFGetEditnReversalViewRow
                Return CType(Me.NewRow,sp_UTFGetEditnReversalViewRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a new row, so every row in this
            ''' table, including those from NewRow and from loading, is the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New sp_UTFGetEditnReversalViewRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class it holds, which base DataTable code uses
            ''' when it needs the row type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(sp_UTFGetEditnReversalViewRow)
            End Function
            
            ''' <summary>
            ''' Raised after a row has been added, changed, committed or rolled back; e.Action tells
            ''' which of these happened.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first lets handlers of the base RowChanged event run before
                ' handlers of the typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent sp_UTFGetEditnReversalViewRowChanged(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the change takes effect, so a handler that throws here stops the
            ''' change from being applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent sp_UTFGetEditnReversalViewRowChanging(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' When this runs the row is already in the Deleted state. Reading its current values
            ''' from a handler throws DeletedRowInaccessibleException, but the original version of
            ''' its values is still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent sp_UTFGetEditnReversalViewRowDeleted(Me, New sp_UTFGetEditnReversalViewRowChangeEvent(CType(e.Row,sp_UTFGetEditnReversalViewRow), e.Action))
            End Sub
            
        End Class
        
    End Class
    
End Namespace
