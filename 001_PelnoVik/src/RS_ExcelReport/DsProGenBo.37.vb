' Defines part of the typed DataSet DsProGenBo: a strongly typed table of settlement reversal rows
' keyed by qSettleID plus qSubSettleID, and the opening members of a second typed table. InitClass
' builds the 35 columns, their null and length rules and the composite primary key. InitVars
' re-reads the column fields by name from an existing Columns collection after Clone or
' deserialization, so both methods must use the same column names. Rows come from NewRow, are
' filled by ordinal position and join the table through Rows.Add, where the key and null rules are
' enforced. The base table's change and delete notifications are re-raised as typed events, and
' GetTypedTableSchema lets XML serialization describe the table and register the DataSet schema
' once.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_ExcelReport
    
    Partial Public Class DsProGenBo
        Inherits System.Data.DataSet
        
        Partial Public Class v_LorvoVexSettlementTrnReversalDataTable
            Inherits System.Data.TypedTableBase(Of v_LorvoVexSettlementTrnReversalRow)
            
            ''' <summary>
            ''' Adds a row that the caller built, normally from
            ''' Newv_LorvoVexSettlementTrnReversalRow. A row created by another table's NewRow, or
            ''' one already in a table, is refused by Rows.Add with an ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Addv_LorvoVexSettlementTrnReversalRow(ByVal row As v_LorvoVexSettlementTrnReversalRow)
                ' Rows.Add is where the table's rules are checked. A duplicate qSettleID and
                ' qSubSettleID pair raises a ConstraintException, and a DBNull in any of the 34
                ' non-null columns raises a NoNullAllowedException.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call. Parameters are taken purely by position,
            ''' so their order must stay identical to the column order in InitClass. Swapping two
            ''' String parameters would compile and silently store each value in the other's column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Addv_LorvoVexSettlementTrnReversalRow( _
                        ByVal qSettleID As String,  _
                        ByVal qSubSettleID As String,  _
                        ByVal SettleDate As Date,  _
                        ByVal AccDate As Date,  _
                        ByVal RevDate As Date,  _
                        ByVal qEventTrxID As String,  _
                        ByVal Remarks As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal qCPCode As String,  _
                        ByVal qPaymentModeID As String,  _
                        ByVal SettleBankAcc As String,  _
                        ByVal BankedAmt As Decimal,  _
                        ByVal BankGL As String,  _
                        ByVal SettleAmt As Decimal,  _
                        ByVal SettleGL As String,  _
                        ByVal FXGainsAmt As Decimal,  _
                        ByVal FXGainsGL As String,  _
                        ByVal FCSettAmt As Decimal,  _
                        ByVal FCSettGL As String,  _
                        ByVal FCSettCostAmt As Decimal,  _
                        ByVal FCSettCostGL As String,  _
                        ByVal PaymentRef As String,  _
                        ByVal VoucherNo As String,  _
                        ByVal TrialBalanceRef As String,  _
                        ByVal ReversalFlag As Short,  _
                        ByVal RoundAdj As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String,  _
                        ByVal qStockCode As String,  _
                        ByVal qProductType As String,  _
                        ByVal qTrnCode As String,  _
                        ByVal TrnDesc As String,  _
                        ByVal EventID As String,  _
                        ByVal FCProceed As Decimal) As v_LorvoVexSettlementTrnReversalRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds for this table.
                Dim rowv_LorvoVexSettlementTrnReversalRow As v_LorvoVexSettlementTrnReversalRow = CType(Me.NewRow,v_LorvoVexSettlementTrnReversalRow)
                ' The array is in column ordinal order. Date, Decimal and Short arguments can
                ' never be Nothing here, but String arguments can.
                Dim columnValuesArray() As Object = New Object() {qSettleID, qSubSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, BankGL, SettleAmt, SettleGL, FXGainsAmt, FXGainsGL, FCSettAmt, FCSettGL, FCSettCostAmt, FCSettCostGL, PaymentRef, VoucherNo, TrialBalanceRef, ReversalFlag, RoundAdj, KeyInDate, KeyInBy, qStockCode, qProductType, qTrnCode, TrnDesc, EventID, FCProceed}
                ' ItemArray leaves a column unchanged where the array element is Nothing. For
                ' example, passing Nothing for Remarks leaves that column DBNull, and the Rows.Add
                ' below then fails because Remarks disallows nulls.
                rowv_LorvoVexSettlementTrnReversalRow.ItemArray = columnValuesArray
                ' If Rows.Add throws, the row is not added and the caller receives the exception
                ' instead of a row.
                Me.Rows.Add(rowv_LorvoVexSettlementTrnReversalRow)
                Return rowv_LorvoVexSettlementTrnReversalRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by the primary key that Constraint1 sets in InitClass. The key values
            ''' must be given in key order, qSettleID first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSettleIDqSubSettleID(ByVal qSettleID As String, ByVal qSubSettleID As String) As v_LorvoVexSettlementTrnReversalRow
                ' Rows.Find returns Nothing when no row matches. For example,
                ' FindByqSettleIDqSubSettleID("A1", "2") finds only a row whose qSettleID is "A1"
                ' and whose qSubSettleID is "2". Matching follows the table's CaseSensitive
                ' setting.
                Return CType(Me.Rows.Find(New Object() {qSettleID, qSubSettleID}),v_LorvoVexSettlementTrnReversalRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the schema but
                ' no rows. The typed column fields of the copy are not set by that step.
                Dim cln As v_LorvoVexSettlementTrnReversalDataTable = CType(MyBase.Clone,v_LorvoVexSettlementTrnReversalDataTable)
                ' Rebinds the clone's column fields to the clone's own columns. Without this, its
                ' typed accessors would be unset.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Called by the base Clone and Copy so the new table is this typed subclass, which
                ' lets the cast in Clone succeed.
                Return New v_LorvoVexSettlementTrnReversalDataTable()
            End Function
            
            ''' <summary>
            ''' Points each column field at the column of the same name already in Columns. A name
            ''' missing from the collection leaves that field Nothing, because the string indexer
            ''' returns Nothing rather than throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added here fixes their ordinal positions.
                ' Addv_LorvoVexSettlementTrnReversalRow and ItemArray rely on these positions.
                Me.columnqSettleID = New System.Data.DataColumn("qSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqSubSettleID = New System.Data.DataColumn("qSubSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubSettleID)
                Me.columnSettleDate = New System.Data.DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnAccDate = New System.Data.DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnRevDate = New System.Data.DataColumn("RevDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqEventTrxID = New System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnRemarks = New System.Data.DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnqFundCode = New System.Data.DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqCPCode = New System.Data.DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqPaymentModeID = New System.Data.DataColumn("qPaymentModeID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentModeID)
                Me.columnSettleBankAcc = New System.Data.DataColumn("SettleBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                Me.columnBankedAmt = New System.Data.DataColumn("BankedAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankedAmt)
                Me.columnBankGL = New System.Data.DataColumn("BankGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnSettleAmt = New System.Data.DataColumn("SettleAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnSettleGL = New System.Data.DataColumn("SettleGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGL)
                Me.columnFXGainsAmt = New System.Data.DataColumn("FXGainsAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsAmt)
                Me.columnFXGainsGL = New System.Data.DataColumn("FXGainsGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsGL)
                Me.columnFCSettAmt = New System.Data.DataColumn("FCSettAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettAmt)
                Me.columnFCSettGL = New System.Data.DataColumn("FCSettGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettGL)
                Me.columnFCSettCostAmt = New System.Data.DataColumn("FCSettCostAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostAmt)
                Me.columnFCSettCostGL = New System.Data.DataColumn("FCSettCostGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostGL)
                Me.columnPaymentRef = New System.Data.DataColumn("PaymentRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnVoucherNo = New System.Data.DataColumn("VoucherNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVoucherNo)
                Me.columnTrialBalanceRef = New System.Data.DataColumn("TrialBalanceRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnReversalFlag = New System.Data.DataColumn("ReversalFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnRoundAdj = New System.Data.DataColumn("RoundAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundAdj)
                Me.columnKeyInDate = New System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New System.Data.DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnqStockCode = New System.Data.DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqProductType = New System.Data.DataColumn("qProductType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductType)
                Me.columnqTrnCode = New System.Data.DataColumn("qTrnCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnTrnDesc = New System.Data.DataColumn("TrnDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrnDesc)
                Me.columnEventID = New System.Data.DataColumn("EventID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEventID)
                Me.columnFCProceed = New System.Data.DataColumn("FCProceed", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCProceed)
                ' Passing True makes this unique constraint the table's primary key on qSettleID
                ' and qSubSettleID. FindByqSettleIDqSubSettleID depends on that key, and adding a
                ' second row with the same pair of values raises a ConstraintException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnqSettleID, Me.columnqSubSettleID}, true))
                ' Key columns must be non-null for the primary key to hold.
                Me.columnqSettleID.AllowDBNull = false
                ' MaxLength is enforced on assignment. For example, a 20-character qSettleID is
                ' refused with an ArgumentException, while 19 characters are accepted.
                Me.columnqSettleID.MaxLength = 19
                Me.columnqSubSettleID.AllowDBNull = false
                Me.columnqSubSettleID.MaxLength = 50
                Me.columnSettleDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnRemarks.AllowDBNull = false
                ' Int32.MaxValue puts no practical length limit on Remarks, though it still may
                ' not be DBNull.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' qCurrencyCode accepts at most three characters, and qProductType below has the
                ' same limit.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqPaymentModeID.AllowDBNull = false
                Me.columnqPaymentModeID.MaxLength = 5
                Me.columnSettleBankAcc.AllowDBNull = false
                Me.columnSettleBankAcc.MaxLength = 20
                Me.columnBankedAmt.AllowDBNull = false
                Me.columnBankGL.AllowDBNull = false
                Me.columnBankGL.MaxLength = 20
                Me.columnSettleAmt.AllowDBNull = false
                Me.columnSettleGL.AllowDBNull = false
                Me.columnSettleGL.MaxLength = 20
                Me.columnFXGainsAmt.AllowDBNull = false
                Me.columnFXGainsGL.AllowDBNull = false
                Me.columnFXGainsGL.MaxLength = 20
                Me.columnFCSettAmt.AllowDBNull = false
                Me.columnFCSettGL.AllowDBNull = false
                Me.columnFCSettGL.MaxLength = 20
                Me.columnFCSettCostAmt.AllowDBNull = false
                Me.columnFCSettCostGL.AllowDBNull = false
                Me.columnFCSettCostGL.MaxLength = 20
                Me.columnPaymentRef.AllowDBNull = false
                Me.columnPaymentRef.MaxLength = 20
                Me.columnVoucherNo.AllowDBNull = false
                Me.columnVoucherNo.MaxLength = 20
                Me.columnTrialBalanceRef.AllowDBNull = false
                ' TrialBalanceRef is limited to six characters, and qTrnCode further down to two.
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
                Me.columnqTrnCode.MaxLength = 2
                Me.columnTrnDesc.AllowDBNull = false
                Me.columnTrnDesc.MaxLength = 30
                Me.columnEventID.AllowDBNull = false
                Me.columnEventID.MaxLength = 19
                ' FCProceed is the only one of the 35 columns that keeps the default of allowing
                ' DBNull. It is also read-only, so assigning it on a row that is already in the
                ' table raises a ReadOnlyException.
                Me.columnFCProceed.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_LorvoVexSettlementTrnReversalRow() As v_LorvoVexSettlementTrnReversalRow
                ' The returned row is detached. It joins the table only when passed to
                ' Addv_LorvoVexSettlementTrnReversalRow or Rows.Add, and the key and null rules are
                ' checked only then.
                Return CType(Me.NewRow,v_LorvoVexSettlementTrnReversalRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this to create each row, which is why every row of this table
            ''' is the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New v_LorvoVexSettlementTrnReversalRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row class it holds, so typed row collections and arrays
            ''' use that type.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(v_LorvoVexSettlementTrnReversalRow)
            End Function
            
            ''' <summary>
            ''' Raises RowChanged after an add or a change is applied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so handlers of the untyped RowChanged event see the
                ' change before typed subscribers do.
                MyBase.OnRowChanged(e)
                ' The backing delegate is checked so the typed event arguments are only allocated
                ' when someone is subscribed.
                If (Not (Me.v_LorvoVexSettlementTrnReversalRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexSettlementTrnReversalRowChanged(Me, New v_LorvoVexSettlementTrnReversalRowChangeEvent(CType(e.Row,v_LorvoVexSettlementTrnReversalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises RowChanging before a change is applied. An exception thrown by a handler
            ''' stops the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' As in OnRowChanged, untyped handlers run before the typed event is raised.
                MyBase.OnRowChanging(e)
                If (Not (Me.v_LorvoVexSettlementTrnReversalRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexSettlementTrnReversalRowChanging(Me, New v_LorvoVexSettlementTrnReversalRowChangeEvent(CType(e.Row,v_LorvoVexSettlementTrnReversalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises RowDeleted after a row has been deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers that read its current
                ' values get a DeletedRowInaccessibleException. The Original version can still be
                ' read.
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_LorvoVexSettlementTrnReversalRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexSettlementTrnReversalRowDeleted(Me, New v_LorvoVexSettlementTrnReversalRowChangeEvent(CType(e.Row,v_LorvoVexSettlementTrnReversalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises RowDeleting before the deletion, while the row's values are still readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_LorvoVexSettlementTrnReversalRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_LorvoVexSettlementTrnReversalRowDeleting(Me, New v_LorvoVexSettlementTrnReversalRowChangeEvent(CType(e.Row,v_LorvoVexSettlementTrnReversalRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and detaches it at once. Unlike DataRow.Delete, it
            ''' leaves no Deleted row behind for a later update to send as a delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_LorvoVexSettlementTrnReversalRow(ByVal row As v_LorvoVexSettlementTrnReversalRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XML schema provider for the table type. It returns a complex type made
            ''' of a lax, optional, unbounded wildcard for XML Schema content and a required
            ''' wildcard for diffgram content, plus fixed namespace and tableTypeName attributes. It
            ''' also adds the DataSet's schema to xs unless an identical one is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read the DataSet namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the schema wildcard optional and
                ' unbounded.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default, so the diffgram wildcard must appear exactly
                ' once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_LorvoVexSettlementTrnReversalDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' xs may already hold schemas for this target namespace. In that case they are
                ' compared byte for byte with this DataSet's schema before anything is added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 is written once and reused for every candidate comparison.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' SetLength(0) empties s2 before each candidate is written, so
                            ' leftover bytes from an earlier schema never take part in the
                            ' comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is a cheap precheck. Schemas of different lengths are
                            ' skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1.
                                ' Both streams advance together because each condition evaluation
                                ' reads one byte from each.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. For example,
                                ' two 500-byte identical schemas leave s1 at position 500, so the
                                ' type is returned without adding a duplicate schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema matched exactly. A
                ' schema with the same namespace but different bytes is therefore added alongside
                ' the existing one.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockDataTable
            Inherits System.Data.TypedTableBase(Of pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRow)
            
            ''' <summary>
            ''' Creates the empty table under its fixed name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStock"
                ' BeginInit and EndInit bracket InitClass, so the table is in its initializing
                ' state while the schema is built and leaves it only after EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying columns or rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' table.DataSet is read without a check, so the source table must belong to a
                ' DataSet. Each of these three settings is copied only when it differs from the
                ' DataSet's value, so a matching value is left at its default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names rather than as objects.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor. The base call restores the columns from the serialized
            ''' data.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' After the base restores the columns, InitVars rebinds the typed column fields to
                ' them.
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Typed counterpart of RowChanging. Handlers receive a row change event that carries
            ''' the typed row and the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanging As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChanged As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleting As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
            ''' <summary>
            ''' Typed counterpart of RowDeleted. At that point the row is in the Deleted state, so
            ''' only its Original version can be read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowDeleted As pvLorvoVexPositionMstHstSelectCurrentFWDHoldingByStockRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
