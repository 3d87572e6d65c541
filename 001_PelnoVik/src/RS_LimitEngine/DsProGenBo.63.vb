' Defines a typed ADO.NET table of settlement transaction rows, nested inside the DsProGenBo data
' set, with thirty columns keyed on qSettleID. InitClass builds the schema: it adds the columns in
' a fixed order, makes qSettleID the primary key, marks every column non-null and caps the string
' lengths. InitVars fetches each column field again by name, and Clone relies on it after the base
' class has copied the schema. NewRowFromBuilder makes every row a LorvoVexSettlementTrnRow, and
' the casts in Item, both AddLorvoVexSettlementTrnRow overloads, FindByqSettleID and
' NewLorvoVexSettlementTrnRow depend on that. Rows are added either as ready-made row objects or
' from thirty typed values that are placed by column position.
Namespace RS_LimitEngine
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        Partial Public Class LorvoVexSettlementTrnDataTable
            Inherits TypedTableBase(Of LorvoVexSettlementTrnRow)
            
            ''' <summary>
            ''' Returns the field that InitClass sets and InitVars rebinds. SettleDate is a Date
            ''' column that rejects DBNull, so a row cannot be added without a settle date.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleDateColumn() As DataColumn
                Get
                    Return Me.columnSettleDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccDateColumn() As DataColumn
                Get
                    Return Me.columnAccDate
                End Get
            End Property
            
            ''' <summary>
            ''' RevDate is non-null like the other dates, so every row carries a value here, even
            ''' one that is not a reversal.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RevDateColumn() As DataColumn
                Get
                    Return Me.columnRevDate
                End Get
            End Property
            
            ''' <summary>
            ''' qEventTrxID is a non-null string capped at 19 characters, which is the same cap
            ''' InitClass gives qSettleID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            ''' <summary>
            ''' Remarks may not be DBNull, but its MaxLength is Integer.MaxValue, so the column puts
            ''' no practical limit on length. An empty string meets the non-null rule where Nothing
            ''' does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RemarksColumn() As DataColumn
                Get
                    Return Me.columnRemarks
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCode holds at most 15 characters, and a longer string is rejected when it is
            ''' written to a row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' Currency codes are limited to three characters, so any four-character string is
            ''' rejected before the row can join the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' qCPCode and SettleBankAcc share a 20-character cap.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCPCodeColumn() As DataColumn
                Get
                    Return Me.columnqCPCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPaymentModeIDColumn() As DataColumn
                Get
                    Return Me.columnqPaymentModeID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleBankAccColumn() As DataColumn
                Get
                    Return Me.columnSettleBankAcc
                End Get
            End Property
            
            ''' <summary>
            ''' BankedAmt is typed Decimal, as are SettleAmt, FXGainsAmt, FCSettAmt, FCSettCostAmt
            ''' and RoundAdj, so amounts keep exact decimal digits. None of them accepts DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankedAmtColumn() As DataColumn
                Get
                    Return Me.columnBankedAmt
                End Get
            End Property
            
            ''' <summary>
            ''' BankGL, SettleGL, FXGainsGL, FCSettGL and FCSettCostGL all carry the same
            ''' 30-character cap set in InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BankGLColumn() As DataColumn
                Get
                    Return Me.columnBankGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleAmtColumn() As DataColumn
                Get
                    Return Me.columnSettleAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SettleGLColumn() As DataColumn
                Get
                    Return Me.columnSettleGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXGainsAmtColumn() As DataColumn
                Get
                    Return Me.columnFXGainsAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FXGainsGLColumn() As DataColumn
                Get
                    Return Me.columnFXGainsGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettAmtColumn() As DataColumn
                Get
                    Return Me.columnFCSettAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettGLColumn() As DataColumn
                Get
                    Return Me.columnFCSettGL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettCostAmtColumn() As DataColumn
                Get
                    Return Me.columnFCSettCostAmt
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettCostGLColumn() As DataColumn
                Get
                    Return Me.columnFCSettCostGL
                End Get
            End Property
            
            ''' <summary>
            ''' PaymentRef, VoucherNo and KeyInBy are each capped at 20 characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As DataColumn
                Get
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            ''' <summary>
            ''' TrialBalanceRef allows only six characters, the shortest cap after qCurrencyCode and
            ''' qPaymentModeID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            ''' <summary>
            ''' BCC, like Remarks, is a non-null string with MaxLength set to Integer.MaxValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BCCColumn() As DataColumn
                Get
                    Return Me.columnBCC
                End Get
            End Property
            
            ''' <summary>
            ''' ReversalFlag sits at position 26 of the row's ItemArray and holds a Short, so the
            ''' row stores a number here, not True or False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundAdjColumn() As DataColumn
                Get
                    Return Me.columnRoundAdj
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is a Date column at position 28 of ItemArray and is non-null like the
            ''' other three dates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(False) hides this property from designer property grids. The value comes
            ''' straight from Rows, so rows marked Deleted are still counted until AcceptChanges
            ''' removes them.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As LorvoVexSettlementTrnRow
                Get
                    ' The cast always succeeds for rows created by this table, because
                    ' NewRowFromBuilder builds every row as LorvoVexSettlementTrnRow. An index
                    ' outside 0 to Count - 1 throws.
                    Return CType(Me.Rows(index),LorvoVexSettlementTrnRow)
                End Get
            End Property
            
            ''' <summary>
            ''' All four row events share one handler type, so one method can subscribe to changing,
            ''' changed, deleting and deleted alike.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexSettlementTrnRowChanging As LorvoVexSettlementTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexSettlementTrnRowChanged As LorvoVexSettlementTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexSettlementTrnRowDeleting As LorvoVexSettlementTrnRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event LorvoVexSettlementTrnRowDeleted As LorvoVexSettlementTrnRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLorvoVexSettlementTrnRow(ByVal row As LorvoVexSettlementTrnRow)
                ' The row must have come from this table's NewLorvoVexSettlementTrnRow and must not
                ' already be attached. The unique and non-null rules are checked here, as in the
                ' overload below.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a typed row, fills all thirty columns at once through ItemArray, attaches it
            ''' and returns the attached row. Date, Decimal and Short are value types, so Nothing
            ''' passed for one of them stores Date.MinValue or zero rather than DBNull. The non-null
            ''' rules can therefore only catch Nothing in the string parameters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLorvoVexSettlementTrnRow( _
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
                        ByVal BCC As String,  _
                        ByVal ReversalFlag As Short,  _
                        ByVal RoundAdj As Decimal,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As LorvoVexSettlementTrnRow
                ' NewRow takes its schema from this table, so the row has all thirty columns but
                ' belongs to no collection until the Rows.Add below.
                Dim rowLorvoVexSettlementTrnRow As LorvoVexSettlementTrnRow = CType(Me.NewRow,LorvoVexSettlementTrnRow)
                ' Array positions must follow the column order in InitClass: index 0 is qSettleID,
                ' 12 is BankedAmt, 26 is ReversalFlag and 29 is KeyInBy. If two string arguments
                ' are swapped, for example two GL codes, the table accepts both values in the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {qSettleID, qSubSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, BankGL, SettleAmt, SettleGL, FXGainsAmt, FXGainsGL, FCSettAmt, FCSettGL, FCSettCostAmt, FCSettCostGL, PaymentRef, VoucherNo, TrialBalanceRef, BCC, ReversalFlag, RoundAdj, KeyInDate, KeyInBy}
                ' Assigning ItemArray writes every column in a single step. A string longer than
                ' its column's MaxLength is rejected with an exception, and the row then never
                ' joins the table.
                rowLorvoVexSettlementTrnRow.ItemArray = columnValuesArray
                ' Rows.Add applies the primary key and the non-null rules. A duplicate qSettleID
                ' throws ConstraintException and a column still holding DBNull throws
                ' NoNullAllowedException, and in both cases the row is not added.
                Me.Rows.Add(rowLorvoVexSettlementTrnRow)
                Return rowLorvoVexSettlementTrnRow
            End Function
            
            ''' <summary>
            ''' Looks the row up through the primary key that InitClass sets on qSettleID and
            ''' returns Nothing when no row has that key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSettleID(ByVal qSettleID As String) As LorvoVexSettlementTrnRow
                ' String keys are compared according to the table's CaseSensitive setting, which
                ' also governs the uniqueness check on qSettleID.
                Return CType(Me.Rows.Find(New Object() {qSettleID}),LorvoVexSettlementTrnRow)
            End Function
            
            ''' <summary>
            ''' Produces an empty table with the same columns and constraints. Rows are not copied.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone builds the copy through CreateInstance, which is why this cast to
                ' the typed table holds.
                Dim cln As LorvoVexSettlementTrnDataTable = CType(MyBase.Clone,LorvoVexSettlementTrnDataTable)
                ' InitVars points every column field at the clone's own columns by name, so the
                ' clone's accessors return the clone's columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when cloning or copying. Returning the typed class
                ' here is what lets Clone cast its result to LorvoVexSettlementTrnDataTable.
                Return New LorvoVexSettlementTrnDataTable()
            End Function
            
            ''' <summary>
            ''' Finds each column by name, so these names must match the names in InitClass exactly.
            ''' A name with no matching column leaves its field Nothing, and the accessor for that
            ''' column then returns Nothing.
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
                Me.columnBCC = MyBase.Columns("BCC")
                Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
                Me.columnRoundAdj = MyBase.Columns("RoundAdj")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls fixes the column positions that
                ' AddLorvoVexSettlementTrnRow relies on when it fills ItemArray. Adding, removing or
                ' moving a column means updating that array in the same order.
                Me.columnqSettleID = New DataColumn("qSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                ' qSettleID is added first, which makes it index 0 in ItemArray and the only
                ' column used by FindByqSettleID.
                MyBase.Columns.Add(Me.columnqSettleID)
                Me.columnqSubSettleID = New DataColumn("qSubSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubSettleID)
                Me.columnSettleDate = New DataColumn("SettleDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleDate)
                Me.columnAccDate = New DataColumn("AccDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccDate)
                Me.columnRevDate = New DataColumn("RevDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRevDate)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnRemarks = New DataColumn("Remarks", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRemarks)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnqCPCode = New DataColumn("qCPCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnqPaymentModeID = New DataColumn("qPaymentModeID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPaymentModeID)
                Me.columnSettleBankAcc = New DataColumn("SettleBankAcc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleBankAcc)
                ' BankedAmt is the first Decimal column, at index 12.
                Me.columnBankedAmt = New DataColumn("BankedAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankedAmt)
                Me.columnBankGL = New DataColumn("BankGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBankGL)
                Me.columnSettleAmt = New DataColumn("SettleAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnSettleGL = New DataColumn("SettleGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleGL)
                Me.columnFXGainsAmt = New DataColumn("FXGainsAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsAmt)
                Me.columnFXGainsGL = New DataColumn("FXGainsGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsGL)
                Me.columnFCSettAmt = New DataColumn("FCSettAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettAmt)
                Me.columnFCSettGL = New DataColumn("FCSettGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettGL)
                Me.columnFCSettCostAmt = New DataColumn("FCSettCostAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostAmt)
                Me.columnFCSettCostGL = New DataColumn("FCSettCostGL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostGL)
                Me.columnPaymentRef = New DataColumn("PaymentRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRef)
                Me.columnVoucherNo = New DataColumn("VoucherNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVoucherNo)
                Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTrialBalanceRef)
                Me.columnBCC = New DataColumn("BCC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBCC)
                ' ReversalFlag is stored as Short, not Boolean. Callers pass a numeric flag value,
                ' which the Short parameter in AddLorvoVexSettlementTrnRow also requires.
                Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReversalFlag)
                Me.columnRoundAdj = New DataColumn("RoundAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRoundAdj)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this constraint the table's primary key. Rows.Find in
                ' FindByqSettleID needs that key, and without it the lookup throws.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqSettleID}, true))
                Me.columnqSettleID.AllowDBNull = false
                Me.columnqSettleID.Unique = true
                ' A 19-character ID is accepted and a 20-character one is rejected, the same limit
                ' as qEventTrxID below.
                Me.columnqSettleID.MaxLength = 19
                Me.columnqSubSettleID.AllowDBNull = false
                Me.columnqSubSettleID.MaxLength = 50
                Me.columnSettleDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                Me.columnRemarks.AllowDBNull = false
                ' Integer.MaxValue here means Remarks has no practical length limit.
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' Currency codes get exactly three characters at most.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqPaymentModeID.AllowDBNull = false
                ' qPaymentModeID is capped at five characters.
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
                ' TrialBalanceRef is capped at six characters.
                Me.columnTrialBalanceRef.MaxLength = 6
                Me.columnBCC.AllowDBNull = false
                Me.columnBCC.MaxLength = 2147483647
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnRoundAdj.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that is not yet in Rows. No column sets a DefaultValue, so
            ''' all thirty columns start as DBNull and must be assigned before the row is passed to
            ''' AddLorvoVexSettlementTrnRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLorvoVexSettlementTrnRow() As LorvoVexSettlementTrnRow
                ' The cast holds because NewRow builds rows through NewRowFromBuilder.
                Return CType(Me.NewRow,LorvoVexSettlementTrnRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override is why NewRow and the Rows collection hand back
                ' LorvoVexSettlementTrnRow instances. Every cast to that type in this class depends
                ' on it.
                Return New LorvoVexSettlementTrnRow(builder)
            End Function
            
            ''' <summary>
            ''' The base table uses this type when it builds arrays of rows, so it must name the
            ''' same class that NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LorvoVexSettlementTrnRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
