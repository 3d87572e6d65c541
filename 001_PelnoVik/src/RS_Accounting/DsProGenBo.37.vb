' Gives typed access to a settlement-transaction table that sits inside the DsProGenBo dataset.
' InitClass builds thirty columns with their types, non-null rules and length limits, and makes
' qSettleID a unique primary key. InitVars points the column fields at columns already in the
' table, looked up by name, and Clone relies on it after the base copy. Rows come from NewRow,
' which goes through NewRowFromBuilder so every row is a LorvoVexSettlementTrnRow; the add
' overloads insert rows and FindByqSettleID looks them up by the key. The column properties return
' whatever field InitClass or InitVars last set, so a field neither method assigned stays Nothing.
Option Strict Off
Option Explicit On

Namespace RS_Accounting
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LorvoVexSettlementTrnDataTable
        Inherits Global.System.Data.TypedTableBase(Of LorvoVexSettlementTrnRow)
        
        ''' <summary>
        ''' Returns the Date column SettleDate. InitClass marks it non-null, so a row whose
        ''' SettleDate is still DBNull is rejected when it is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Date column AccDate. Like SettleDate it is non-null, and its position in the
        ''' column list is 3 (0-based), which AddLorvoVexSettlementTrnRow must match when it fills
        ''' ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Date column RevDate. It is required even though ReversalFlag is a separate
        ''' column, so a value must be supplied for every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RevDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column qEventTrxID, capped at 19 characters by InitClass, the same
        ''' cap as the qSettleID key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column Remarks. Its MaxLength is Integer.MaxValue, so only the
        ''' non-null rule applies; an empty string passes, DBNull does not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column qFundCode, limited to 15 characters; a longer value fails when
        ''' it is assigned, before the row ever reaches Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column qCurrencyCode, limited to 3 characters; a 4-character value
        ''' raises an ArgumentException at assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column qCPCode, non-null and limited to 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column qPaymentModeID, non-null and limited to 5 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPaymentModeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPaymentModeID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column SettleBankAcc, non-null and limited to 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleBankAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleBankAcc
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Decimal column BankedAmt. Each amount column in this table is paired with a
        ''' String GL column that follows it in the column order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankedAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column BankGL, paired with BankedAmt and limited to 30 characters
        ''' like the other GL columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankGL
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Decimal column SettleAmt, which InitClass requires on every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column SettleGL, paired with SettleAmt and limited to 30 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SettleGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSettleGL
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Decimal column FXGainsAmt. It is non-null, so a row with nothing to record
        ''' here still needs an explicit value such as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXGainsAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXGainsAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column FXGainsGL, paired with FXGainsAmt and limited to 30
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FXGainsGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFXGainsGL
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Decimal column FCSettAmt, which is required on every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCSettAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column FCSettGL, paired with FCSettAmt and limited to 30 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCSettGL
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Decimal column FCSettCostAmt, which is required on every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettCostAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCSettCostAmt
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column FCSettCostGL, paired with FCSettCostAmt and limited to 30
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettCostGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCSettCostGL
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column PaymentRef, non-null and limited to 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column VoucherNo, non-null and limited to 20 characters. Unlike
        ''' qSettleID it carries no unique constraint, so two rows may share a voucher number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoucherNo
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column TrialBalanceRef, which holds at most 6 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column BCC. Like Remarks its length cap is Integer.MaxValue, so only
        ''' the non-null rule applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBCC
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Short column ReversalFlag. Its declared type is Short, so the add overload
        ''' takes a Short parameter for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Decimal column RoundAdj, which is required on every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoundAdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundAdj
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the Date column KeyInDate. No default value is set, so callers supply it
        ''' themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the String column KeyInBy, non-null and limited to 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps this out of designer property grids. The count comes straight
        ''' from Rows, so rows marked Deleted but not yet removed by AcceptChanges are still
        ''' counted.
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
        ''' The indexer casts the base row to the typed row. The cast holds for rows this table
        ''' creates, because NewRowFromBuilder builds every one of them. An index outside 0 to
        ''' Count-1 makes the row collection throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LorvoVexSettlementTrnRow
            Get
                Return CType(Me.Rows(index),LorvoVexSettlementTrnRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row the caller has already filled, normally one from NewLorvoVexSettlementTrnRow.
        ''' The row must not belong to another table. Every constraint is checked at this moment: a
        ''' DBNull in any column, or a qSettleID already present, makes Rows.Add throw and the row
        ''' stays detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLorvoVexSettlementTrnRow(ByVal row As LorvoVexSettlementTrnRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from thirty values in one call. The parameter order must match the order in
        ''' which InitClass adds the columns, because the values are copied by position and not by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLorvoVexSettlementTrnRow(ByVal qSettleID As String, ByVal qSubSettleID As String, ByVal SettleDate As Date, ByVal AccDate As Date, ByVal RevDate As Date, ByVal qEventTrxID As String, ByVal Remarks As String, ByVal qFundCode As String, ByVal qCurrencyCode As String, ByVal qCPCode As String, ByVal qPaymentModeID As String, ByVal SettleBankAcc As String, ByVal BankedAmt As Decimal, ByVal BankGL As String, ByVal SettleAmt As Decimal, ByVal SettleGL As String, ByVal FXGainsAmt As Decimal, ByVal FXGainsGL As String, ByVal FCSettAmt As Decimal, ByVal FCSettGL As String, ByVal FCSettCostAmt As Decimal, ByVal FCSettCostGL As String, ByVal PaymentRef As String, ByVal VoucherNo As String, ByVal TrialBalanceRef As String, ByVal BCC As String, ByVal ReversalFlag As Short, ByVal RoundAdj As Decimal, ByVal KeyInDate As Date, ByVal KeyInBy As String) As LorvoVexSettlementTrnRow
            ' NewRow returns a detached typed row whose cells are DBNull, because no column
            ' defines a DefaultValue.
            Dim rowLorvoVexSettlementTrnRow As LorvoVexSettlementTrnRow = CType(Me.NewRow,LorvoVexSettlementTrnRow)
            ' The array is positional. For example, index 0 is qSettleID, index 12 is BankedAmt
            ' and index 26 is ReversalFlag. Reordering the columns in InitClass without reordering
            ' this array would put values into the wrong columns, or make the typed conversion
            ' fail.
            Dim columnValuesArray() As Object = New Object() {qSettleID, qSubSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, BankGL, SettleAmt, SettleGL, FXGainsAmt, FXGainsGL, FCSettAmt, FCSettGL, FCSettCostAmt, FCSettCostGL, PaymentRef, VoucherNo, TrialBalanceRef, BCC, ReversalFlag, RoundAdj, KeyInDate, KeyInBy}
            ' Assigning ItemArray converts and checks each value against its column while the row
            ' is still detached. A qCurrencyCode of four characters or a TrialBalanceRef of seven
            ' fails here, and nothing is added.
            rowLorvoVexSettlementTrnRow.ItemArray = columnValuesArray
            ' Inserting the row enforces the primary key. If a second row arrives with the same
            ' qSettleID as an existing one, a ConstraintException is thrown and the table keeps
            ' only the first.
            Me.Rows.Add(rowLorvoVexSettlementTrnRow)
            Return rowLorvoVexSettlementTrnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqSettleID(ByVal qSettleID As String) As LorvoVexSettlementTrnRow
            ' Find relies on the PrimaryKey that the constraint in InitClass sets on qSettleID. It
            ' returns Nothing when no row matches, and string matching follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qSettleID}),LorvoVexSettlementTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema, not the rows, and it builds the new table through
            ' CreateInstance, so this cast succeeds.
            Dim cln As LorvoVexSettlementTrnDataTable = CType(MyBase.Clone,LorvoVexSettlementTrnDataTable)
            ' Points the clone's column fields at its own copied columns, found by name. Without
            ' this step, the typed properties on the clone would not refer to the columns that the
            ' clone holds.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Framework copy operations such as Clone call this to get an empty table, so the
            ' copies stay of this typed class rather than becoming a plain DataTable.
            Return New LorvoVexSettlementTrnDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            Me.columnBCC = MyBase.Columns("BCC")
            Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
            Me.columnRoundAdj = MyBase.Columns("RoundAdj")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the columns in their positional order, which both ItemArray and
            ' AddLorvoVexSettlementTrnRow depend on. MappingType.Element makes each column
            ' serialize as a child element in the dataset's XML.
            Me.columnqSettleID = New Global.System.Data.DataColumn("qSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSettleID)
            ' qSubSettleID is a separate 50-character String column with no uniqueness rule, so
            ' several rows may share a value.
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
            Me.columnBCC = New Global.System.Data.DataColumn("BCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBCC)
            Me.columnReversalFlag = New Global.System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnRoundAdj = New Global.System.Data.DataColumn("RoundAdj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundAdj)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing true makes this constraint the table's primary key, which Rows.Find in
            ' FindByqSettleID requires. The constraint is named Constraint1 within this table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqSettleID}, true))
            ' The key column rejects DBNull. Together with the unique constraint, each row must
            ' carry a distinct qSettleID of at most 19 characters.
            Me.columnqSettleID.AllowDBNull = false
            Me.columnqSettleID.Unique = true
            Me.columnqSettleID.MaxLength = 19
            ' From here on, every remaining column is marked non-null, so a row needs a value in
            ' all thirty columns before it can be added.
            Me.columnqSubSettleID.AllowDBNull = false
            Me.columnqSubSettleID.MaxLength = 50
            Me.columnSettleDate.AllowDBNull = false
            Me.columnAccDate.AllowDBNull = false
            Me.columnRevDate.AllowDBNull = false
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.MaxLength = 19
            Me.columnRemarks.AllowDBNull = false
            ' The value 2147483647 is Integer.MaxValue, so Remarks has no practical length limit.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            ' qCurrencyCode is capped at three characters; assigning a longer string to a row
            ' throws at once.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnqPaymentModeID.AllowDBNull = false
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
            ' TrialBalanceRef holds at most six characters, the tightest limit after
            ' qCurrencyCode.
            Me.columnTrialBalanceRef.MaxLength = 6
            Me.columnBCC.AllowDBNull = false
            ' BCC gets the same unbounded length as Remarks.
            Me.columnBCC.MaxLength = 2147483647
            Me.columnReversalFlag.AllowDBNull = false
            Me.columnRoundAdj.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            ' KeyInBy is the last column added, matching its final position in the add overload's
            ' value array.
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLorvoVexSettlementTrnRow() As LorvoVexSettlementTrnRow
            ' Returns a detached row with every cell DBNull. Since all columns reject DBNull, the
            ' caller must set every column before passing the row to AddLorvoVexSettlementTrnRow,
            ' or the add throws a NoNullAllowedException.
            Return CType(Me.NewRow,LorvoVexSettlementTrnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override makes NewRow hand back LorvoVexSettlementTrnRow instances. The casts in
            ' NewLorvoVexSettlementTrnRow and AddLorvoVexSettlementTrnRow rely on it.
            Return New LorvoVexSettlementTrnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it builds row arrays, so those arrays can be cast
            ' to LorvoVexSettlementTrnRow.
            Return GetType(LorvoVexSettlementTrnRow)
        End Function
        
    End Class
    
End Class
End Namespace
