' Defines a typed table of end-of-day settlement rows inside the DsProGenBo dataset, with named
' column properties, a 23-column schema with null, length and key rules, typed row creation,
' lookup by qSettleID, and an XML schema description for serializers. The column fields are shared
' state: InitClass creates the columns and assigns them, and InitVars reassigns them by name
' whenever a table is made by cloning, so the properties point at that table's own columns. Rows
' are made through NewRow, which the base table routes to NewRowFromBuilder, so rows are the typed
' row class and the casts in Item, Add and Find succeed. Base row events are relayed as typed
' events after the base handlers run.
Imports System.Xml.Schema

Namespace RS_JALVIVIK
Partial Public Class DsProGenBo
    Inherits DataSet
    
    Partial Public Class SELDALIX_GenerateEODSettlementDataTable
        Inherits TypedTableBase(Of SELDALIX_GenerateEODSettlementRow)
        
        ''' <summary>
        ''' Each column property returns the field set by InitClass or InitVars, giving callers the
        ''' DataColumn itself for expressions, metadata or indexing a row by column rather than by
        ''' name; the debugger attribute makes the debugger step over these getters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettAmtColumn() As DataColumn
            Get
                Return Me.columnFCSettAmt
            End Get
        End Property
        
        ''' <summary>
        ''' FCSettCostAmt is a non-null Decimal column, like FCSettAmt above it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCSettCostAmtColumn() As DataColumn
            Get
                Return Me.columnFCSettCostAmt
            End Get
        End Property
        
        ''' <summary>
        ''' PaymentRef is a required string of at most 20 characters; the limit is enforced when a
        ''' value is written to a row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentRefColumn() As DataColumn
            Get
                Return Me.columnPaymentRef
            End Get
        End Property
        
        ''' <summary>
        ''' VoucherNo follows PaymentRef's rules: non-null and no longer than 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoucherNoColumn() As DataColumn
            Get
                Return Me.columnVoucherNo
            End Get
        End Property
        
        ''' <summary>
        ''' TrialBalanceRef accepts at most 6 characters, so writing a 7-character reference throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrialBalanceRefColumn() As DataColumn
            Get
                Return Me.columnTrialBalanceRef
            End Get
        End Property
        
        ''' <summary>
        ''' ReversalFlag is typed Short, so the column holds a 16-bit integer rather than a Boolean.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReversalFlagColumn() As DataColumn
            Get
                Return Me.columnReversalFlag
            End Get
        End Property
        
        ''' <summary>
        ''' RoundAdj is a required Decimal like the other amount columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RoundAdjColumn() As DataColumn
            Get
                Return Me.columnRoundAdj
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate is a required Date; the typed Add overload takes it as a Date value, so it
        ''' cannot be passed as null there.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy is required and limited to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted but not yet accepted;
        ''' Browsable(false) keeps it out of property grids.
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
        ''' Casts the row at the zero-based index; an index outside 0 to Count minus 1 makes Rows
        ''' throw, and the cast holds because rows here are built by NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODSettlementRow
            Get
                Return CType(Me.Rows(index),SELDALIX_GenerateEODSettlementRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed; handlers get the typed row and
        ''' the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODSettlementRowChanging As SELDALIX_GenerateEODSettlementRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row has been added or changed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODSettlementRowChanged As SELDALIX_GenerateEODSettlementRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODSettlementRowDeleting As SELDALIX_GenerateEODSettlementRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked deleted, when its current values can no
        ''' longer be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SELDALIX_GenerateEODSettlementRowDeleted As SELDALIX_GenerateEODSettlementRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSELDALIX_GenerateEODSettlementRow(ByVal row As SELDALIX_GenerateEODSettlementRow)
            ' The row must come from NewSELDALIX_GenerateEODSettlementRow of this table. A row
            ' already in a table, or one built by another table, throws.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call; the 23 arguments follow the order of the columns
        ''' created by InitClass, and that order is what maps each value to its column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSELDALIX_GenerateEODSettlementRow( _
                    ByVal qSettleID As String,  _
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
                    ByVal SettleAmt As Decimal,  _
                    ByVal FXGainsAmt As Decimal,  _
                    ByVal FCSettAmt As Decimal,  _
                    ByVal FCSettCostAmt As Decimal,  _
                    ByVal PaymentRef As String,  _
                    ByVal VoucherNo As String,  _
                    ByVal TrialBalanceRef As String,  _
                    ByVal ReversalFlag As Short,  _
                    ByVal RoundAdj As Decimal,  _
                    ByVal KeyInDate As Date,  _
                    ByVal KeyInBy As String) As SELDALIX_GenerateEODSettlementRow
            ' NewRow yields a detached typed row already carrying column defaults.
            Dim rowSELDALIX_GenerateEODSettlementRow As SELDALIX_GenerateEODSettlementRow = CType(Me.NewRow,SELDALIX_GenerateEODSettlementRow)
            ' Position is the only link between value and column: qSettleID is element 0 and lands
            ' in the first column, ReversalFlag is element 19 and lands in ReversalFlag, KeyInBy
            ' is element 22 and lands in the last column; reordering this array or the column list
            ' swaps values or fails type conversion.
            Dim columnValuesArray() As Object = New Object() {qSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, SettleAmt, FXGainsAmt, FCSettAmt, FCSettCostAmt, PaymentRef, VoucherNo, TrialBalanceRef, ReversalFlag, RoundAdj, KeyInDate, KeyInBy}
            ' Values are written while the row is still detached, before Rows.Add, so the
            ' read-only Remarks column can still receive its value; MaxLength is checked here, so
            ' a 4-character qCurrencyCode throws at this point.
            rowSELDALIX_GenerateEODSettlementRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the null rules and the qSettleID key; a qSettleID already in the
            ' table throws ConstraintException and the row is not added.
            Me.Rows.Add(rowSELDALIX_GenerateEODSettlementRow)
            Return rowSELDALIX_GenerateEODSettlementRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqSettleID(ByVal qSettleID As String) As SELDALIX_GenerateEODSettlementRow
            ' Rows.Find searches the primary key set by the constraint in InitClass and returns
            ' Nothing when no row has this qSettleID.
            Return CType(Me.Rows.Find(New Object() {qSettleID}),SELDALIX_GenerateEODSettlementRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone calls CreateInstance, so the copy is this typed table and the cast
            ' holds; the copy carries columns and constraints but no rows.
            Dim cln As SELDALIX_GenerateEODSettlementDataTable = CType(MyBase.Clone,SELDALIX_GenerateEODSettlementDataTable)
            ' The base copy does not fill the column fields, so without InitVars the clone's
            ' column properties would not refer to the clone's own columns.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and copy operations create this typed table rather than a plain
            ' DataTable.
            Return New SELDALIX_GenerateEODSettlementDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Rebinds each column field by name; a name absent from Columns leaves the field
            ' Nothing, so these strings must match the ones used in InitClass.
            Me.columnqSettleID = MyBase.Columns("qSettleID")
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
            Me.columnSettleAmt = MyBase.Columns("SettleAmt")
            Me.columnFXGainsAmt = MyBase.Columns("FXGainsAmt")
            Me.columnFCSettAmt = MyBase.Columns("FCSettAmt")
            Me.columnFCSettCostAmt = MyBase.Columns("FCSettCostAmt")
            Me.columnPaymentRef = MyBase.Columns("PaymentRef")
            Me.columnVoucherNo = MyBase.Columns("VoucherNo")
            Me.columnTrialBalanceRef = MyBase.Columns("TrialBalanceRef")
            Me.columnReversalFlag = MyBase.Columns("ReversalFlag")
            Me.columnRoundAdj = MyBase.Columns("RoundAdj")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are created in the order the typed Add overload relies on;
            ' MappingType.Element makes each value a child element of the row in XML.
            Me.columnqSettleID = New DataColumn("qSettleID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSettleID)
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
            Me.columnBankedAmt = New DataColumn("BankedAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankedAmt)
            Me.columnSettleAmt = New DataColumn("SettleAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettleAmt)
            Me.columnFXGainsAmt = New DataColumn("FXGainsAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFXGainsAmt)
            Me.columnFCSettAmt = New DataColumn("FCSettAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCSettAmt)
            Me.columnFCSettCostAmt = New DataColumn("FCSettCostAmt", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCSettCostAmt)
            Me.columnPaymentRef = New DataColumn("PaymentRef", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentRef)
            Me.columnVoucherNo = New DataColumn("VoucherNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoucherNo)
            Me.columnTrialBalanceRef = New DataColumn("TrialBalanceRef", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrialBalanceRef)
            Me.columnReversalFlag = New DataColumn("ReversalFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReversalFlag)
            Me.columnRoundAdj = New DataColumn("RoundAdj", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundAdj)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument marks this unique constraint as the primary key, which is what
            ' Rows.Find in FindByqSettleID needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqSettleID}, true))
            ' A primary key column may hold neither nulls nor repeats; these two settings keep
            ' that explicit on the column.
            Me.columnqSettleID.AllowDBNull = false
            Me.columnqSettleID.Unique = true
            ' A qSettleID longer than 19 characters is rejected when written.
            Me.columnqSettleID.MaxLength = 19
            Me.columnSettleDate.AllowDBNull = false
            Me.columnAccDate.AllowDBNull = false
            Me.columnRevDate.AllowDBNull = false
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.MaxLength = 19
            ' Read-only takes effect once the row is in the table: after Rows.Add, assigning
            ' Remarks throws.
            Me.columnRemarks.ReadOnly = true
            ' This is the largest Integer value, so Remarks has no practical length limit.
            Me.columnRemarks.MaxLength = 2147483647
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCurrencyCode.AllowDBNull = false
            ' qCurrencyCode holds at most 3 characters.
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnqPaymentModeID.AllowDBNull = false
            Me.columnqPaymentModeID.MaxLength = 5
            Me.columnSettleBankAcc.AllowDBNull = false
            Me.columnSettleBankAcc.MaxLength = 20
            Me.columnBankedAmt.AllowDBNull = false
            Me.columnSettleAmt.AllowDBNull = false
            Me.columnFXGainsAmt.AllowDBNull = false
            Me.columnFCSettAmt.AllowDBNull = false
            Me.columnFCSettCostAmt.AllowDBNull = false
            Me.columnPaymentRef.AllowDBNull = false
            Me.columnPaymentRef.MaxLength = 20
            Me.columnVoucherNo.AllowDBNull = false
            Me.columnVoucherNo.MaxLength = 20
            Me.columnTrialBalanceRef.AllowDBNull = false
            Me.columnTrialBalanceRef.MaxLength = 6
            Me.columnReversalFlag.AllowDBNull = false
            Me.columnRoundAdj.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSELDALIX_GenerateEODSettlementRow() As SELDALIX_GenerateEODSettlementRow
            ' Returns a detached row; until the caller fills it and passes it to
            ' AddSELDALIX_GenerateEODSettlementRow, it is not in Rows and FindByqSettleID cannot
            ' find it.
            Return CType(Me.NewRow,SELDALIX_GenerateEODSettlementRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this, which is why rows of this table are the typed row class.
            Return New SELDALIX_GenerateEODSettlementRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class its rows use.
            Return GetType(SELDALIX_GenerateEODSettlementRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handlers run first, and the typed event follows only when it has
            ' subscribers; the backing delegate field is Nothing when nobody has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.SELDALIX_GenerateEODSettlementRowChangedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODSettlementRowChanged(Me, New SELDALIX_GenerateEODSettlementRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODSettlementRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing follows the same order; an exception thrown by a handler propagates to the
            ' code making the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.SELDALIX_GenerateEODSettlementRowChangingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODSettlementRowChanging(Me, New SELDALIX_GenerateEODSettlementRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODSettlementRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Relays the base deletion event once the row is marked deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.SELDALIX_GenerateEODSettlementRowDeletedEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODSettlementRowDeleted(Me, New SELDALIX_GenerateEODSettlementRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODSettlementRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Relays the event before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            If (Not (Me.SELDALIX_GenerateEODSettlementRowDeletingEvent) Is Nothing) Then
                RaiseEvent SELDALIX_GenerateEODSettlementRowDeleting(Me, New SELDALIX_GenerateEODSettlementRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODSettlementRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSELDALIX_GenerateEODSettlementRow(ByVal row As SELDALIX_GenerateEODSettlementRow)
            ' Rows.Remove takes the row out entirely instead of marking it deleted, so no deleted
            ' row remains for a later update to see; calling Delete on the row is what keeps a
            ' deleted row.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' Describes this table for XML serializers as a complex type with two wildcard
            ' elements and two fixed attributes, and makes sure the dataset's own schema is
            ' present in xs.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh dataset supplies the namespace and schema and holds none of the caller's
            ' rows.
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' including none; Decimal.MaxValue stands for unbounded.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax means matching elements are validated only when a declaration for them is found.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard, from the diffgram namespace, must appear exactly once, since
            ' MaxOccurs keeps its default of one.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed to the dataset's namespace so a reader can match the data to this dataset.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' Fixed to the table's class name so a reader knows which table type to build.
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SELDALIX_GenerateEODSettlementDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This is the dataset's schema, which xs must end up holding.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only when xs already has schemas in this target namespace;
            ' otherwise the schema is added below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' Both schemas are serialized to memory so they can be compared byte by byte.
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' s1 is written once and reused against every candidate.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Truncating s2 clears the previous candidate's bytes before the next one
                        ' is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length are skipped, so the byte loop runs only on
                        ' equal lengths.
                        If (s1.Length = s2.Length) Then
                            ' Write leaves both streams at their ends, so they must be rewound
                            ' before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream, and the loop stops at the
                            ' end of s1 or at the first unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is taken as a match, so the type is returned
                            ' and xs is not given a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early return, so both streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema in this namespace or when no candidate was taken as a
            ' match.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
End Class
End Namespace
