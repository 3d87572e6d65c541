' Defines the typed table for settlement transaction reversal rows inside the DsProGenBo dataset.
' It has 37 typed columns with nullability and length rules, a composite primary key on qSettleID
' and qSubSettleID, and typed helpers to create, add, find and remove rows. InitClass builds the
' columns and constraints on an empty table. InitVars re-binds the private column fields by name
' on a table that already has columns, as happens after Clone. Rows are created through
' NewRowFromBuilder, so every row the base table reports can be cast to the typed row; the four
' On... overrides rely on that cast when they relay base events as typed events.
' GetTypedTableSchema describes the table's XML shape and adds the dataset schema to a schema set
' unless a schema matching it by the byte comparison is already there.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CashService
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_LorvoVexSettlementTrnReversalDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_LorvoVexSettlementTrnReversalRow)
            
            ''' <summary>
            ''' First half of the composite primary key; InitClass makes it non-null with at most 19
            ''' characters.
            ''' </summary>
            Private columnqSettleID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Second half of the composite primary key; non-null with at most 50 characters, so
            ''' the pair, not either value alone, identifies a row.
            ''' </summary>
            Private columnqSubSettleID As Global.System.Data.DataColumn
            
            Private columnSettleDate As Global.System.Data.DataColumn
            
            Private columnAccDate As Global.System.Data.DataColumn
            
            Private columnRevDate As Global.System.Data.DataColumn
            
            Private columnqEventTrxID As Global.System.Data.DataColumn
            
            Private columnRemarks As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            Private columnqCurrencyCode As Global.System.Data.DataColumn
            
            Private columnqCPCode As Global.System.Data.DataColumn
            
            Private columnqPaymentModeID As Global.System.Data.DataColumn
            
            Private columnSettleBankAcc As Global.System.Data.DataColumn
            
            Private columnBankedAmt As Global.System.Data.DataColumn
            
            Private columnBankGL As Global.System.Data.DataColumn
            
            Private columnSettleAmt As Global.System.Data.DataColumn
            
            Private columnSettleGL As Global.System.Data.DataColumn
            
            Private columnFXGainsAmt As Global.System.Data.DataColumn
            
            Private columnFXGainsGL As Global.System.Data.DataColumn
            
            Private columnFCSettAmt As Global.System.Data.DataColumn
            
            Private columnFCSettGL As Global.System.Data.DataColumn
            
            Private columnFCSettCostAmt As Global.System.Data.DataColumn
            
            Private columnFCSettCostGL As Global.System.Data.DataColumn
            
            Private columnPaymentRef As Global.System.Data.DataColumn
            
            Private columnVoucherNo As Global.System.Data.DataColumn
            
            Private columnTrialBalanceRef As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Stored as a Short and required on every row; the table applies no range rule, so any
            ''' Short value is accepted.
            ''' </summary>
            Private columnReversalFlag As Global.System.Data.DataColumn
            
            Private columnRoundAdj As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnqProductType As Global.System.Data.DataColumn
            
            Private columnqTrnCode As Global.System.Data.DataColumn
            
            Private columnTrnDesc As Global.System.Data.DataColumn
            
            Private columnEventID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' The only column left nullable and the only one marked read-only, so readers of this
            ''' value must allow for DBNull.
            ''' </summary>
            Private columnFCProceed As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Like Remarks and TrnRemark, its length limit is Integer.MaxValue, which is no
            ''' practical limit.
            ''' </summary>
            Private columnBCC As Global.System.Data.DataColumn
            
            Private columnTrnRemark As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Raised by OnRowDeleted after the base table has finished deleting a row; handlers
            ''' receive the typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Event v_LorvoVexSettlementTrnReversalRowDeleted As v_LorvoVexSettlementTrnReversalRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that was already built, usually from
            ''' Newv_LorvoVexSettlementTrnReversalRow. Rows.Add enforces the non-null and
            ''' primary-key rules, so a row with a missing required value or a duplicate key pair
            ''' throws and is not added. A row that already belongs to a table also throws.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Sub Addv_LorvoVexSettlementTrnReversalRow(ByVal row As v_LorvoVexSettlementTrnReversalRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. The 37 parameters follow the column order
            ''' of InitClass one for one, and the new row is returned so callers can keep working
            ''' with it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overloads Function Addv_LorvoVexSettlementTrnReversalRow(ByVal qSettleID As String, ByVal qSubSettleID As String, ByVal SettleDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qEventTrxID As String, ByVal Remarks As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal qCPCode As String, ByVal qPaymentModeID As String, ByVal SettleBankAcc As String, ByVal BankedAmt As Decimal, ByVal BankGL As String, ByVal SettleAmt As Decimal, ByVal SettleGL As String, ByVal FXGainsAmt As Decimal, ByVal FXGainsGL As String, ByVal FCSettAmt As Decimal, ByVal FCSettGL As String, ByVal FCSettCostAmt As Decimal, ByVal FCSettCostGL As String, ByVal PaymentRef As String, ByVal VoucherNo As String, ByVal TrialBalanceRef As String, ByVal ReversalFlag As Short, ByVal RoundAdj As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String, ByVal qStockCode As String, ByVal qProductType As String, ByVal qTrnCode As String, ByVal TrnDesc As String, ByVal EventID As String, ByVal FCProceed As Decimal, ByVal BCC As String, ByVal TrnRemark As String) As v_LorvoVexSettlementTrnReversalRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
                ' succeeds.
                Dim rowv_LorvoVexSettlementTrnReversalRow As v_LorvoVexSettlementTrnReversalRow = CType(Me.NewRow,v_LorvoVexSettlementTrnReversalRow)
                ' Each value's position in the array decides its column, so this order must match
                ' the Columns.Add order in InitClass. If a column is inserted there but its value
                ' is not inserted here at the same index, every later value shifts one column
                ' over. That usually shows up as a conversion error, for example a Decimal landing
                ' in a Date column.
                Dim columnValuesArray() As Object = New Object() {qSettleID, qSubSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, BankGL, SettleAmt, SettleGL, FXGainsAmt, FXGainsGL, FCSettAmt, FCSettGL, FCSettCostAmt, FCSettCostGL, PaymentRef, VoucherNo, TrialBalanceRef, ReversalFlag, RoundAdj, KeyInDate, KeyInBy, qStockCode, qProductType, qTrnCode, TrnDesc, EventID, FCProceed, BCC, TrnRemark}
                ' Assigning ItemArray converts each value to its column type and applies
                ' MaxLength. A string longer than its limit, such as a four-character currency
                ' code against the limit of 3, throws here, before the row reaches the table.
                rowv_LorvoVexSettlementTrnReversalRow.ItemArray = columnValuesArray
                ' The null and uniqueness checks run at this step. If one fails, the exception
                ' propagates, the row stays detached and nothing is returned.
                Me.Rows.Add(rowv_LorvoVexSettlementTrnReversalRow)
                Return rowv_LorvoVexSettlementTrnReversalRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its composite key. Rows.Find uses the primary key set up by the
            ''' constraint in InitClass and returns Nothing when no row matches, so callers must
            ''' test the result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function FindByqSettleIDqSubSettleID(ByVal qSettleID As String, ByVal qSubSettleID As String) As v_LorvoVexSettlementTrnReversalRow
                ' The key values must be given in primary-key column order, qSettleID first.
                ' Swapping them searches for a different pair and normally finds nothing.
                Return CType(Me.Rows.Find(New Object() {qSettleID, qSubSettleID}),v_LorvoVexSettlementTrnReversalRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's structure as this typed class, with its column fields
            ''' bound to the copy's own columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds its copy through CreateInstance, which is why this cast to
                ' the typed table holds.
                Dim cln As v_LorvoVexSettlementTrnReversalDataTable = CType(MyBase.Clone,v_LorvoVexSettlementTrnReversalDataTable)
                ' The copy's private column fields must be pointed at its own columns by name.
                ' Without this step they would not refer to the copy's columns, and the copy's
                ' typed accessors would misbehave.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base table calls this whenever it needs a new empty instance, for example in
            ''' Clone. That way copies are this typed class instead of a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New v_LorvoVexSettlementTrnReversalDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds each private field to the existing column with the same name. The names must
            ''' match those used in InitClass exactly. DataColumnCollection returns Nothing for an
            ''' unknown name, so a missing column leaves its field as Nothing instead of throwing
            ''' here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqSettleID = MyBase.Columns("qSettleID")
                Me.columnqSubSettleID = MyBase.Columns("qSubSettleID")
                Me.columnSettleDate = MyBase.Columns("SettleDate")
                Me.columnAccDate = MyBase.Columns("AccDate")
                Me.columnRevDate = MyBase.Columns("RevDate")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnRemarks = MyBase.Columns("Remarks")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnqPaymentModeID = MyBase.Columns("qPaymentModeID")
                Me.columnSettleBankAcc = MyBase.Columns("SettleBankAcc")
                Me.columnBankedAmt = MyBase.Columns("BankedAmt")
                Me.columnBankGL = MyBase.Columns("BankGL")
                Me.columnSettleAmt = MyBase.Columns("SettleAmt")
                Me.columnSettleGL = MyBase.Columns("SettleGL")
                Me.columnFXGainsAmt = MyBase.Columns("FXGainsAmt")
                Me.columnFXGainsGL = MyBase.Columns("FXGainsGL")
                Me.columnFCSettAmt = MyBase.Columns("FCSettAmt")
                Me.columnFCSettGL = MyBase.Columns("FCSettGL")
                Me.columnFCSettCostAmt = MyBase.Columns("FCSettCostAmt")
                Me.columnFCSettCostGL = MyBase.Columns("FCSettCostGL")
                Me.columnPaymentRef = MyBase.Columns("PaymentRef")
                Me.columnVoucherNo = MyBase.Columns("VoucherNo")
                Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRoundAdj = MyBase.Columns("RoundAdj")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqProductType = MyBase.Columns("qProductType")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnTrnDesc = MyBase.Columns("TrnDesc")
                Me.columnEventID = MyBase.Columns("EventID")
                Me.columnFCProceed = MyBase.Columns("FCProceed")
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnTrnRemark = MyBase.Columns("TrnRemark")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch: 37 columns in a fixed order, then the composite key,
            ''' then per-column rules. It must run on a table with no columns, because adding a
            ''' column whose name already exists throws DuplicateNameException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created, kept in its field and added at once. Rule changes made
                ' later through the field therefore act on the table's own column.
                Me.columnqSettleID = New Global.System.Data.DataColumn("qSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqSubSettleID = New Global.System.Data.DataColumn("qSubSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubSettleID)
                Me.columnSettleDate = New Global.System.Data.DataColumn("SettleDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnAccDate = New Global.System.Data.DataColumn("AccDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnRevDate = New Global.System.Data.DataColumn("RevDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnRemarks = New Global.System.Data.DataColumn("Remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqPaymentModeID = New Global.System.Data.DataColumn("qPaymentModeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentModeID)
                Me.columnSettleBankAcc = New Global.System.Data.DataColumn("SettleBankAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                Me.columnBankedAmt = New Global.System.Data.DataColumn("BankedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankedAmt)
                Me.columnBankGL = New Global.System.Data.DataColumn("BankGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnSettleAmt = New Global.System.Data.DataColumn("SettleAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnSettleGL = New Global.System.Data.DataColumn("SettleGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGL)
                Me.columnFXGainsAmt = New Global.System.Data.DataColumn("FXGainsAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsAmt)
                Me.columnFXGainsGL = New Global.System.Data.DataColumn("FXGainsGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsGL)
                Me.columnFCSettAmt = New Global.System.Data.DataColumn("FCSettAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettAmt)
                Me.columnFCSettGL = New Global.System.Data.DataColumn("FCSettGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettGL)
                Me.columnFCSettCostAmt = New Global.System.Data.DataColumn("FCSettCostAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostAmt)
                Me.columnFCSettCostGL = New Global.System.Data.DataColumn("FCSettCostGL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostGL)
                Me.columnPaymentRef = New Global.System.Data.DataColumn("PaymentRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnVoucherNo = New Global.System.Data.DataColumn("VoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVoucherNo)
                Me.columnTrialBalanceRef = New Global.System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnRoundAdj = New Global.System.Data.DataColumn("RoundAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundAdj)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqTrnCode = New Global.System.Data.DataColumn("qTrnCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New Global.System.Data.DataColumn("TrnDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnEventID = New Global.System.Data.DataColumn("EventID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEventID)
                Me.columnFCProceed = New Global.System.Data.DataColumn("FCProceed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCProceed)
                Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                Me.columnTrnRemark = New Global.System.Data.DataColumn("TrnRemark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnRemark)
                ' The True argument makes this unique constraint the table's primary key, which
                ' Rows.Find needs. For example, rows keyed "A","1" and "A","2" can coexist, but a
                ' second "A","1" is rejected with a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqSettleID, Me.columnqSubSettleID}, true))
                ' AllowDBNull False means Rows.Add rejects a row whose value here is DBNull. Every
                ' column except FCProceed gets this rule below.
                Me.columnqSettleID.AllowDBNull = false
                ' MaxLength counts characters of the string value. A longer value is rejected when
                ' it is assigned to the row, not when the row is saved elsewhere.
                Me.columnqSettleID.MaxLength = 19
                Me.columnqSubSettleID.AllowDBNull = false
                Me.columnqSubSettleID.MaxLength = 50
                Me.columnSettleDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnRemarks.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Remarks is in effect unlimited in length.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' At most three characters, so every currency code stored here is three characters
                ' or fewer.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqPaymentModeID.AllowDBNull = false
                ' Payment mode identifiers are capped at five characters.
                Me.columnqPaymentModeID.MaxLength = 5
                Me.columnSettleBankAcc.AllowDBNull = false
                Me.columnSettleBankAcc.MaxLength = 20
                Me.columnBankedAmt.AllowDBNull = false
                Me.columnBankGL.AllowDBNull = false
                Me.columnBankGL.MaxLength = 30
                Me.columnSettleAmt.AllowDBNull = false
                Me.columnSettleGL.AllowDBNull = false
                Me.columnSettleGL.MaxLength = 30
                Me.columnFXGainsAmt.AllowDBNull = false
                Me.columnFXGainsGL.AllowDBNull = false
                Me.columnFXGainsGL.MaxLength = 30
                Me.columnFCSettAmt.AllowDBNull = false
                Me.columnFCSettGL.AllowDBNull = false
                Me.columnFCSettGL.MaxLength = 30
                Me.columnFCSettCostAmt.AllowDBNull = false
                Me.columnFCSettCostGL.AllowDBNull = false
                Me.columnFCSettCostGL.MaxLength = 30
                Me.columnPaymentRef.AllowDBNull = false
                Me.columnPaymentRef.MaxLength = 20
                Me.columnVoucherNo.AllowDBNull = false
                Me.columnVoucherNo.MaxLength = 20
                Me.columnTrialBalanceRef.AllowDBNull = false
                ' TrialBalanceRef is one of the shortest text limits, six characters, so longer
                ' references fail at assignment.
                Me.columnTrialBalanceRef.MaxLength = 6
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnRoundAdj.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqProductType.AllowDBNull = false
                Me.columnqProductType.MaxLength = 3
                Me.columnqTrnCode.AllowDBNull = false
                ' Transaction codes may hold at most two characters.
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
                Me.columnEventID.AllowDBNull = false
                Me.columnEventID.MaxLength = 19
                ' FCProceed is read-only. Its AllowDBNull is never set to False, unlike every
                ' other column, so it can hold DBNull.
                Me.columnFCProceed.ReadOnly = true
                Me.columnBCC.AllowDBNull = false
                ' BCC and TrnRemark share the Integer.MaxValue limit used for Remarks.
                Me.columnBCC.MaxLength = 2147483647
                Me.columnTrnRemark.AllowDBNull = false
                Me.columnTrnRemark.MaxLength = 2147483647
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row carrying this table's columns and defaults. It is not
            ''' in Rows, and it is not checked for nulls or key clashes, until it is passed to
            ''' Addv_LorvoVexSettlementTrnReversalRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Function Newv_LorvoVexSettlementTrnReversalRow() As v_LorvoVexSettlementTrnReversalRow
                Return CType(Me.NewRow,v_LorvoVexSettlementTrnReversalRow)
            End Function
            
            ''' <summary>
            ''' The base table calls this for every row it creates. This is the single point that
            ''' makes all rows of this table typed rows, which the casts in Clone's callers and in
            ''' the event relays depend on.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New v_LorvoVexSettlementTrnReversalRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class to use, for example when it builds arrays of
            ''' rows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(v_LorvoVexSettlementTrnReversalRow)
            End Function
            
            ''' <summary>
            ''' Relays the base RowChanged notification as the typed changed event, with the row
            ''' already cast.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so handlers of the untyped RowChanged event run
                ' before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' Raising only when the backing delegate is set avoids building an event-args
                ' object when nobody listens.
                If (Not (Me.v_LorvoVexSettlementTrnReversalRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexSettlementTrnReversalRowChanged(Me, New v_LorvoVexSettlementTrnReversalRowChangeEvent(CType(e.Row,v_LorvoVexSettlementTrnReversalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays RowChanging, which the base table raises before a change takes effect. Typed
            ''' handlers therefore see the row while the change is still pending.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexSettlementTrnReversalRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexSettlementTrnReversalRowChanging(Me, New v_LorvoVexSettlementTrnReversalRowChangeEvent(CType(e.Row,v_LorvoVexSettlementTrnReversalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays RowDeleted after deletion, which feeds the event declared above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_LorvoVexSettlementTrnReversalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexSettlementTrnReversalRowDeleted(Me, New v_LorvoVexSettlementTrnReversalRowChangeEvent(CType(e.Row,v_LorvoVexSettlementTrnReversalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Relays RowDeleting before the row is deleted, while its values are still readable
            ''' through the typed row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_LorvoVexSettlementTrnReversalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexSettlementTrnReversalRowDeleting(Me, New v_LorvoVexSettlementTrnReversalRowChangeEvent(CType(e.Row,v_LorvoVexSettlementTrnReversalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove drops the row from the collection outright instead of marking it
            ''' Deleted. Such a row therefore does not appear as a pending deletion when changes are
            ''' later sent to a database through an adapter.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Sub Removev_LorvoVexSettlementTrnReversalRow(ByVal row As v_LorvoVexSettlementTrnReversalRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Supplies the XML schema type that describes this table when it is serialized on its
            ''' own. It also makes sure the dataset schema is in the given schema set.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DsProGenBo is built only to read its Namespace and its serializable
                ' schema, so every call creates a whole dataset.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows any number of elements, including none, from the XML
                ' Schema namespace. It is processed laxly, so an inline schema can precede the
                ' data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded maximum number of occurrences.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' where the row data is carried.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes let a reader map the XML back
                ' to this dataset and table class. The table name string must therefore match the
                ' class name exactly.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_LorvoVexSettlementTrnReversalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's own schema is the one that will be compared against, or added to,
                ' the schema set.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for the dataset's target namespace, each one is
                ' compared with the dataset schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1. Each candidate is written to
                        ' s2, and the two byte streams are compared.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate. Truncating it first stops bytes of
                            ' an earlier, longer candidate from being left behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped at once; only candidates of
                            ' equal length go through the byte loop.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                ' Both streams are rewound because writing left their positions at
                                ' the end.
                                s2.Position = 0
                                
                                ' Both streams advance together, one byte per step, while the
                                ' bytes read from each agree.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match, and the type is
                                ' returned without adding the dataset schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or no schema existed for that namespace. The
                ' dataset schema is added, so later calls will find it and return early.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
