' Defines the typed table for end-of-day settlement records inside the DsProGenBo DataSet.
' InitClass builds the 23 columns with their types, required flags, length limits and a primary
' key on qSettleID. InitVars rebinds the column fields by name after cloning. The add, find and
' remove methods move typed rows in and out of the base Rows collection, and the row-event
' overrides turn the base DataTable notifications into typed events. GetTypedTableSchema describes
' the table for XML schema export and registers the DataSet schema once per schema set.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Accounting
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class SELDALIX_GenerateEODSettlementDataTable
            Inherits Global.System.Data.TypedTableBase(Of SELDALIX_GenerateEODSettlementRow)
            
            ''' <summary>
            ''' Each column property returns the field that InitClass creates and InitVars rebinds,
            ''' so callers can use the column object directly instead of looking it up by name. If
            ''' InitVars runs on a table that has no column of that name, the property returns
            ''' Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCSettAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FCSettCostAmtColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFCSettCostAmt
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property VoucherNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnVoucherNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TrialBalanceRefColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTrialBalanceRef
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReversalFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnReversalFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RoundAdjColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRoundAdj
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides this from property grids. The value is just the base row
            ''' count, so it includes rows still in the collection that are marked Deleted.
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
            ''' The index is positional within Rows. An index outside 0 to Count - 1 makes the row
            ''' collection throw IndexOutOfRangeException. The cast succeeds because
            ''' NewRowFromBuilder makes every row of this table the typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As SELDALIX_GenerateEODSettlementRow
                Get
                    Return CType(Me.Rows(index),SELDALIX_GenerateEODSettlementRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base notification, with the same row and action.
            ''' A handler that throws here can stop the pending change.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GenerateEODSettlementRowChanging As SELDALIX_GenerateEODSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base has finished its handling, so handlers see
            ''' the row with the change already applied.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GenerateEODSettlementRowChanged As SELDALIX_GenerateEODSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row is still readable, before it is marked
            ''' Deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GenerateEODSettlementRowDeleting As SELDALIX_GenerateEODSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row is in the Deleted state. Reading current
            ''' values from it at that point throws.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event SELDALIX_GenerateEODSettlementRowDeleted As SELDALIX_GenerateEODSettlementRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row the caller built, normally from NewSELDALIX_GenerateEODSettlementRow.
            ''' The add throws if the row already belongs to a table, if a required column is still
            ''' DBNull, or if its qSettleID is already in the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddSELDALIX_GenerateEODSettlementRow(ByVal row As SELDALIX_GenerateEODSettlementRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' The row is detached when created, so the constraints are checked only when it is
                ' added on the next lines.
                Dim rowSELDALIX_GenerateEODSettlementRow As SELDALIX_GenerateEODSettlementRow = CType(Me.NewRow,SELDALIX_GenerateEODSettlementRow)
                ' ItemArray assigns by position, so this order must match the column order in
                ' InitClass exactly. For example, the twelfth value, BankedAmt, lands in the
                ' twelfth column, also BankedAmt. If a column is inserted or reordered in
                ' InitClass, this array must change with it, or values go to the wrong columns or
                ' fail type conversion. A Nothing string puts the column's default, DBNull, into a
                ' required column, and the add then fails.
                Dim columnValuesArray() As Object = New Object() {qSettleID, SettleDate, AccDate, RevDate, qEventTrxID, Remarks, qFundCode, qCurrencyCode, qCPCode, qPaymentModeID, SettleBankAcc, BankedAmt, SettleAmt, FXGainsAmt, FCSettAmt, FCSettCostAmt, PaymentRef, VoucherNo, TrialBalanceRef, ReversalFlag, RoundAdj, KeyInDate, KeyInBy}
                ' Each value is converted and checked against its column here. A string longer
                ' than MaxLength throws at this point, so a qCurrencyCode of four characters is
                ' rejected because the limit is 3.
                rowSELDALIX_GenerateEODSettlementRow.ItemArray = columnValuesArray
                ' The NOT NULL and uniqueness checks run on this add. A qSettleID that is already
                ' in the table raises a ConstraintException and leaves the row detached.
                Me.Rows.Add(rowSELDALIX_GenerateEODSettlementRow)
                Return rowSELDALIX_GenerateEODSettlementRow
            End Function
            
            ''' <summary>
            ''' Relies on qSettleID being the primary key, set by the Constraint1 constraint in
            ''' InitClass. Without a primary key Rows.Find would throw. When no row matches, the
            ''' cast of Nothing returns Nothing, so callers must check the result.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqSettleID(ByVal qSettleID As String) As SELDALIX_GenerateEODSettlementRow
                Return CType(Me.Rows.Find(New Object() {qSettleID}),SELDALIX_GenerateEODSettlementRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the data. It builds the new table
                ' through CreateInstance, so the cast to this typed class succeeds.
                Dim cln As SELDALIX_GenerateEODSettlementDataTable = CType(MyBase.Clone,SELDALIX_GenerateEODSettlementDataTable)
                ' The clone's column fields are not yet set, so InitVars looks them up by name in
                ' the copied schema. Without this step, every column property on the clone would
                ' return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this whenever it needs a new table of the same kind, as
                ' in Clone and Copy. This keeps those copies typed and not plain DataTables.
                Return New SELDALIX_GenerateEODSettlementDataTable()
            End Function
            
            ''' <summary>
            ''' Lookups by name return Nothing for any column that is absent, so a schema without
            ''' one of these names leaves that field Nothing instead of throwing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order that AddSELDALIX_GenerateEODSettlementRow relies
                ' on when it fills ItemArray by position. MappingType.Element writes each value as
                ' a child element in XML.
                Me.columnqSettleID = New Global.System.Data.DataColumn("qSettleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSettleID)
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
                Me.columnSettleAmt = New Global.System.Data.DataColumn("SettleAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSettleAmt)
                Me.columnFXGainsAmt = New Global.System.Data.DataColumn("FXGainsAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFXGainsAmt)
                Me.columnFCSettAmt = New Global.System.Data.DataColumn("FCSettAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettAmt)
                Me.columnFCSettCostAmt = New Global.System.Data.DataColumn("FCSettCostAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFCSettCostAmt)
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
                ' The final argument, true, makes this unique constraint the table's primary key.
                ' FindByqSettleID depends on that, and any add with a repeated qSettleID fails.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqSettleID}, true))
                ' Primary key values must be present. The 19-character limit below also caps the
                ' key's length, so any key that is 20 characters or longer is rejected when it is
                ' set.
                Me.columnqSettleID.AllowDBNull = false
                Me.columnqSettleID.Unique = true
                Me.columnqSettleID.MaxLength = 19
                Me.columnSettleDate.AllowDBNull = false
                Me.columnAccDate.AllowDBNull = false
                Me.columnRevDate.AllowDBNull = false
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                ' Remarks is the only column left nullable, and it is the only one marked
                ' read-only. Its length limit is Int32.MaxValue, which in practice means no limit.
                Me.columnRemarks.ReadOnly = true
                Me.columnRemarks.MaxLength = 2147483647
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCurrencyCode.AllowDBNull = false
                ' A three-character limit. Any longer code throws as soon as it is assigned.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqCPCode.AllowDBNull = false
                Me.columnqCPCode.MaxLength = 20
                Me.columnqPaymentModeID.AllowDBNull = false
                Me.columnqPaymentModeID.MaxLength = 5
                Me.columnSettleBankAcc.AllowDBNull = false
                Me.columnSettleBankAcc.MaxLength = 20
                ' All the money columns are required and have no default, so each added row must
                ' supply every amount, zero included, and not leave it DBNull.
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
                ' ReversalFlag is stored as a Short, not a Boolean, so any value in the Int16
                ' range passes here. The table itself puts no further limit on its values.
                Me.columnReversalFlag.AllowDBNull = false
                Me.columnRoundAdj.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewSELDALIX_GenerateEODSettlementRow() As SELDALIX_GenerateEODSettlementRow
                ' The new row is detached and every column starts as DBNull. Each required column
                ' must be set before AddSELDALIX_GenerateEODSettlementRow is called, or the add
                ' fails.
                Return CType(Me.NewRow,SELDALIX_GenerateEODSettlementRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow and the data-loading paths call this to build each row.
                ' Returning the typed row class here is what makes the CType casts in Item,
                ' FindByqSettleID and NewSELDALIX_GenerateEODSettlementRow safe.
                Return New SELDALIX_GenerateEODSettlementRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(SELDALIX_GenerateEODSettlementRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first, so any handlers on the base RowChanged event see
                ' the change before the typed SELDALIX_GenerateEODSettlementRowChanged event is
                ' raised.
                MyBase.OnRowChanged(e)
                RaiseEvent SELDALIX_GenerateEODSettlementRowChanged(Me, New SELDALIX_GenerateEODSettlementRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODSettlementRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handling first, then the typed event, with the same row and action passed
                ' through unchanged.
                MyBase.OnRowChanging(e)
                RaiseEvent SELDALIX_GenerateEODSettlementRowChanging(Me, New SELDALIX_GenerateEODSettlementRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODSettlementRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed on is already in the Deleted state at this point.
                MyBase.OnRowDeleted(e)
                RaiseEvent SELDALIX_GenerateEODSettlementRowDeleted(Me, New SELDALIX_GenerateEODSettlementRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODSettlementRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is still intact here, so typed handlers can read its values before it is
                ' marked Deleted.
                MyBase.OnRowDeleting(e)
                RaiseEvent SELDALIX_GenerateEODSettlementRowDeleting(Me, New SELDALIX_GenerateEODSettlementRowChangeEvent(CType(e.Row,SELDALIX_GenerateEODSettlementRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveSELDALIX_GenerateEODSettlementRow(ByVal row As SELDALIX_GenerateEODSettlementRow)
                ' Rows.Remove acts like Delete followed by AcceptChanges for this row. It takes
                ' the row out with no Deleted state left behind, so a later database update will
                ' not see a deletion for it. To have the deletion reach the database, call Delete
                ' on the row instead.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML schema type used when this table is serialized on its own. The
                ' type pairs an optional set of XSD schema elements with one diffgram element, and
                ' carries the DataSet namespace and the table type name as fixed attributes.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of inline schema
                ' elements appear, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear exactly once: MinOccurs is 1 here, and
                ' MaxOccurs keeps its default of 1. Lax processing validates it only when a schema
                ' for it is known.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "SELDALIX_GenerateEODSettlementDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' A new DsProGenBo instance is used only to get its serializable schema and
                ' namespace. No data from any live DataSet is involved.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When no schema with this target namespace is in the set yet, the comparison is
                ' skipped and the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, and each schema already in the
                        ' set is written to s2, so the two can be compared byte for byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared to zero length before each candidate is written, so a
                            ' longer schema left from an earlier pass cannot leave stray bytes
                            ' behind.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' A difference in length already rules out a match, so the byte
                            ' comparison runs only for streams of equal size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop reads one byte from each stream per step and stops at
                                ' the first difference or at the end of s1. For example, with two
                                ' 500-byte streams that differ at byte 10, it stops with
                                ' s1.Position at 11, not 500, so the next schema is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The same schema
                                ' is already in the set, so the type is returned without adding it
                                ' again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path out of the Try,
                        ' including the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or when no schema in it matched byte for
                ' byte. Adding the DataSet schema here means the table type's attributes can
                ' resolve against it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
