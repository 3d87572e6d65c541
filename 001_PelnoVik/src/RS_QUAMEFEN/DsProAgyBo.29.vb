' Defines a strongly typed table of agent override history records inside the DsProAgyBo data set.
' InitClass sets up 31 columns with their types, non-null rules and string length limits, plus a
' unique primary key on qOverrideID. Typed accessors return the column objects, rows by index and
' rows by key, so callers avoid name lookups and casts. The base table creates rows through
' NewRowFromBuilder, which makes them _AgentOverrideHistoryRow instances, and the long Add
' overload fills such a row by position in the same column order InitClass uses. Clone rebinds the
' column fields through InitVars, and the four row overrides re-raise base row notifications as
' typed events.
Option Strict Off
Option Explicit On

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class _AgentOverrideHistoryDataTable
            Inherits Global.System.Data.TypedTableBase(Of _AgentOverrideHistoryRow)
            
            ''' <summary>
            ''' Each ...Column property returns the DataColumn held in its matching field. That
            ''' field is set only when InitClass creates the column or InitVars looks it up by name,
            ''' so a read before either has run returns Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSalesCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    ' Passing this column object to a row's indexer reads TotalSalesCommTax
                    ' without a string lookup by name; InitClass makes the column Decimal and
                    ' non-null.
                    Return Me.columnTotalSalesCommTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSalesComm
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSalesCommTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AgencySharingRateColumn() As Global.System.Data.DataColumn
                Get
                    ' AgencySharingRate, TaxRate and OverrideRate are Double columns while the
                    ' money amounts are Decimal. Multiplying a Decimal amount by a Double rate
                    ' gives a Double in Visual Basic: for example, 1000 times 0.05 gives 50.0 as a
                    ' Double. Storing that product in a Decimal column such as OverrideComm
                    ' therefore involves a conversion.
                    Return Me.columnAgencySharingRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideRateColumn() As Global.System.Data.DataColumn
                Get
                    ' OverrideRate is a binary floating-point value, so a rate such as 0.1 is not
                    ' held exactly and equality comparisons on this column can fail unexpectedly.
                    Return Me.columnOverrideRate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideBasisColumn() As Global.System.Data.DataColumn
                Get
                    ' OverrideBasis is a required string limited to 10 characters.
                    Return Me.columnOverrideBasis
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommColumn() As Global.System.Data.DataColumn
                Get
                    ' OverrideComm and OverrideCommTax are both required Decimal columns, so a row
                    ' cannot be added without both amounts, even when they are zero.
                    Return Me.columnOverrideComm
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOverrideCommTax
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentIDColumn() As Global.System.Data.DataColumn
                Get
                    ' PaymentID is required and capped at 19 characters. An empty string satisfies
                    ' both rules, because non-null only refuses DBNull.
                    Return Me.columnPaymentID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EntryFlagColumn() As Global.System.Data.DataColumn
                Get
                    ' EntryFlag and PaymentFlag are Short columns, so values outside -32768 to
                    ' 32767 cannot be stored in them.
                    Return Me.columnEntryFlag
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    ' KeyInBy is a required string of up to 50 characters.
                    Return Me.columnKeyInBy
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
            Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ReferenceNoColumn() As Global.System.Data.DataColumn
                Get
                    ' ReferenceNo is required, so a caller with nothing to store must supply an
                    ' empty string rather than DBNull.
                    Return Me.columnReferenceNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so
                    ' this count can exceed the number of live records. Browsable(false) hides the
                    ' property from property browsers.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentOverrideHistoryRow
                Get
                    ' Rows(index) throws for an index below zero or at or above Count. The cast
                    ' succeeds for rows built by NewRowFromBuilder, which makes each row this
                    ' table creates an _AgentOverrideHistoryRow.
                    Return CType(Me.Rows(index),_AgentOverrideHistoryRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four events carry the row, already cast to _AgentOverrideHistoryRow, together
            ''' with the DataRowAction. They are raised by the On... overrides below, after the
            ''' matching untyped DataTable event.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentOverrideHistoryRowChanging As _AgentOverrideHistoryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentOverrideHistoryRowChanged As _AgentOverrideHistoryRowChangeEventHandler
            
            ''' <summary>
            ''' Deleting fires while the row can still be read normally. Deleted fires after its
            ''' state has changed, so handlers of Deleted cannot read current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentOverrideHistoryRowDeleting As _AgentOverrideHistoryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _AgentOverrideHistoryRowDeleted As _AgentOverrideHistoryRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_AgentOverrideHistoryRow(ByVal row As _AgentOverrideHistoryRow)
                ' Rows.Add validates the row here. A DBNull in any non-null column, or a
                ' qOverrideID already in the table, raises an exception and the row is not added.
                ' The row must come from this table's NewRow and must not already belong to a
                ' table.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' The 31 parameters map by position onto the 31 columns, in the order InitClass adds
            ''' them, from qOverrideID to ReferenceNo. Reordering either list silently stores values
            ''' in the wrong columns, or fails when a value cannot convert to the column's type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_AgentOverrideHistoryRow( _
                        ByVal qOverrideID As String,  _
                        ByVal CloseDate As Date,  _
                        ByVal qEventTrxID As String,  _
                        ByVal qAgentcode As String,  _
                        ByVal qSubAgentcode As String,  _
                        ByVal qFundCode As String,  _
                        ByVal qCommAssetClass As String,  _
                        ByVal AccountCAT As String,  _
                        ByVal qCurrencyCode As String,  _
                        ByVal CovenantCode As String,  _
                        ByVal CovenantLevel As Short,  _
                        ByVal AgentRank As Integer,  _
                        ByVal SubAgentRank As Integer,  _
                        ByVal SubAgentSales As Decimal,  _
                        ByVal TaxRate As Double,  _
                        ByVal TotalSalesComm As Decimal,  _
                        ByVal TotalSalesCommTax As Decimal,  _
                        ByVal SubAgentSalesComm As Decimal,  _
                        ByVal SubAgentSalesCommTax As Decimal,  _
                        ByVal AgencySharingRate As Double,  _
                        ByVal OverrideRate As Double,  _
                        ByVal OverrideBasis As String,  _
                        ByVal OverrideComm As Decimal,  _
                        ByVal OverrideCommTax As Decimal,  _
                        ByVal PaymentID As String,  _
                        ByVal PaymentFlag As Short,  _
                        ByVal EntryFlag As Short,  _
                        ByVal KeyInBy As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal qStockCode As String,  _
                        ByVal ReferenceNo As String) As _AgentOverrideHistoryRow
                ' NewRow returns a detached row with default values; NewRowFromBuilder makes it an
                ' _AgentOverrideHistoryRow, so the cast holds.
                Dim row As _AgentOverrideHistoryRow = CType(Me.NewRow,_AgentOverrideHistoryRow)
                ' Values are packed in column order: element 0 is qOverrideID and element 30 is
                ' ReferenceNo.
                Dim columnValuesArray() As Object = New Object() {qOverrideID, CloseDate, qEventTrxID, qAgentcode, qSubAgentcode, qFundCode, qCommAssetClass, AccountCAT, qCurrencyCode, CovenantCode, CovenantLevel, AgentRank, SubAgentRank, SubAgentSales, TaxRate, TotalSalesComm, TotalSalesCommTax, SubAgentSalesComm, SubAgentSalesCommTax, AgencySharingRate, OverrideRate, OverrideBasis, OverrideComm, OverrideCommTax, PaymentID, PaymentFlag, EntryFlag, KeyInBy, KeyInDate, qStockCode, ReferenceNo}
                ' Assigning ItemArray writes each element into the column at the same position and
                ' converts it to that column's type. A string longer than its column's MaxLength
                ' fails here, before the row is added: for example, a four-letter qCurrencyCode
                ' against its limit of 3.
                row.ItemArray = columnValuesArray
                ' Adding only after every value is filled lets the non-null and uniqueness checks
                ' see the complete row. A duplicate qOverrideID throws ConstraintException and
                ' leaves the table unchanged.
                Me.Rows.Add(row)
                ' The returned row is already attached, so later edits to it go through the
                ' table's change events and constraints.
                Return row
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqOverrideID(ByVal qOverrideID As String) As _AgentOverrideHistoryRow
                ' Find uses the primary key that Constraint1 defines in InitClass. It returns
                ' Nothing when no row has the key, and casting Nothing yields Nothing rather than
                ' failing. Under the default case-insensitive string comparison, "ab1" and "AB1"
                ' find the same row unless CaseSensitive is turned on.
                Return CType(Me.Rows.Find(New Object() {qOverrideID}),_AgentOverrideHistoryRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema and constraints but no rows, and creates the copy
                ' through CreateInstance so that it has this type.
                Dim cln As _AgentOverrideHistoryDataTable = CType(MyBase.Clone,_AgentOverrideHistoryDataTable)
                ' The clone's columns are different objects from this table's columns. InitVars
                ' looks them up by name, so the clone's typed Column properties return its own
                ' columns instead of the source's columns or Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Returning the concrete type here is what lets the base Clone produce an
                ' _AgentOverrideHistoryDataTable that the cast in Clone accepts.
                Return New _AgentOverrideHistoryDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' InitVars only reads existing columns by name and never creates any. An unknown
                ' name returns Nothing from Columns, leaving that field Nothing, so these names
                ' must match the ones used in InitClass exactly.
                Me.columnqOverrideID = MyBase.Columns("qOverrideID")
                Me.columnCloseDate = MyBase.Columns("CloseDate")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnqAgentcode = MyBase.Columns("qAgentcode")
                Me.columnqSubAgentcode = MyBase.Columns("qSubAgentcode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
                Me.columnAccountCAT = MyBase.Columns("AccountCAT")
                Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
                Me.columnCovenantCode = MyBase.Columns("CovenantCode")
                Me.columnCovenantLevel = MyBase.Columns("CovenantLevel")
                Me.columnAgentRank = MyBase.Columns("AgentRank")
                Me.columnSubAgentRank = MyBase.Columns("SubAgentRank")
                Me.columnSubAgentSales = MyBase.Columns("SubAgentSales")
                Me.columnTaxRate = MyBase.Columns("TaxRate")
                Me.columnTotalSalesComm = MyBase.Columns("TotalSalesComm")
                Me.columnTotalSalesCommTax = MyBase.Columns("TotalSalesCommTax")
                Me.columnSubAgentSalesComm = MyBase.Columns("SubAgentSalesComm")
                Me.columnSubAgentSalesCommTax = MyBase.Columns("SubAgentSalesCommTax")
                Me.columnAgencySharingRate = MyBase.Columns("AgencySharingRate")
                Me.columnOverrideRate = MyBase.Columns("OverrideRate")
                Me.columnOverrideBasis = MyBase.Columns("OverrideBasis")
                Me.columnOverrideComm = MyBase.Columns("OverrideComm")
                Me.columnOverrideCommTax = MyBase.Columns("OverrideCommTax")
                Me.columnPaymentID = MyBase.Columns("PaymentID")
                Me.columnPaymentFlag = MyBase.Columns("PaymentFlag")
                Me.columnEntryFlag = MyBase.Columns("EntryFlag")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
            End Sub
            
            ''' <summary>
            ''' InitClass builds the schema from scratch. Running it on a table that already has
            ''' these columns would fail, because Columns.Add rejects a duplicate column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column uses MappingType.Element, so its values serialize as XML child
                ' elements. Each is added right after it is created, so the order of these
                ' statements fixes the column positions that ItemArray relies on.
                Me.columnqOverrideID = New Global.System.Data.DataColumn("qOverrideID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOverrideID)
                Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqAgentcode = New Global.System.Data.DataColumn("qAgentcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentcode)
                Me.columnqSubAgentcode = New Global.System.Data.DataColumn("qSubAgentcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubAgentcode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommAssetClass)
                Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnCovenantCode = New Global.System.Data.DataColumn("CovenantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantCode)
                Me.columnCovenantLevel = New Global.System.Data.DataColumn("CovenantLevel", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantLevel)
                Me.columnAgentRank = New Global.System.Data.DataColumn("AgentRank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentRank)
                Me.columnSubAgentRank = New Global.System.Data.DataColumn("SubAgentRank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentRank)
                Me.columnSubAgentSales = New Global.System.Data.DataColumn("SubAgentSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSales)
                Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnTotalSalesComm = New Global.System.Data.DataColumn("TotalSalesComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesComm)
                Me.columnTotalSalesCommTax = New Global.System.Data.DataColumn("TotalSalesCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesCommTax)
                Me.columnSubAgentSalesComm = New Global.System.Data.DataColumn("SubAgentSalesComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesComm)
                Me.columnSubAgentSalesCommTax = New Global.System.Data.DataColumn("SubAgentSalesCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesCommTax)
                Me.columnAgencySharingRate = New Global.System.Data.DataColumn("AgencySharingRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgencySharingRate)
                Me.columnOverrideRate = New Global.System.Data.DataColumn("OverrideRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideRate)
                Me.columnOverrideBasis = New Global.System.Data.DataColumn("OverrideBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideBasis)
                Me.columnOverrideComm = New Global.System.Data.DataColumn("OverrideComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideComm)
                Me.columnOverrideCommTax = New Global.System.Data.DataColumn("OverrideCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideCommTax)
                Me.columnPaymentID = New Global.System.Data.DataColumn("PaymentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentID)
                Me.columnPaymentFlag = New Global.System.Data.DataColumn("PaymentFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentFlag)
                Me.columnEntryFlag = New Global.System.Data.DataColumn("EntryFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntryFlag)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnReferenceNo = New Global.System.Data.DataColumn("ReferenceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferenceNo)
                ' The third argument, True, makes this unique constraint the table's primary key,
                ' which Rows.Find and FindByqOverrideID depend on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqOverrideID}, true))
                ' Primary key columns already refuse DBNull and duplicates, so this line and the
                ' Unique setting below restate rules the constraint already enforces.
                Me.columnqOverrideID.AllowDBNull = false
                Me.columnqOverrideID.Unique = true
                ' qOverrideID values longer than 25 characters are rejected when written; for
                ' example, a 26-character id fails on assignment.
                Me.columnqOverrideID.MaxLength = 25
                ' From here on every column is made non-null, and none has a DefaultValue. So all
                ' 31 values must be set before Rows.Add, and a row from
                ' New_AgentOverrideHistoryRow with any column left unset fails when it is added.
                Me.columnCloseDate.AllowDBNull = false
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 100
                Me.columnqAgentcode.AllowDBNull = false
                Me.columnqAgentcode.MaxLength = 15
                Me.columnqSubAgentcode.AllowDBNull = false
                Me.columnqSubAgentcode.MaxLength = 15
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCommAssetClass.AllowDBNull = false
                Me.columnqCommAssetClass.MaxLength = 10
                Me.columnAccountCAT.AllowDBNull = false
                Me.columnAccountCAT.MaxLength = 100
                Me.columnqCurrencyCode.AllowDBNull = false
                ' The 3-character limit rejects longer codes only. Shorter and empty strings still
                ' pass, because the non-null rule refuses only DBNull.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnCovenantCode.AllowDBNull = false
                Me.columnCovenantCode.MaxLength = 100
                Me.columnCovenantLevel.AllowDBNull = false
                Me.columnAgentRank.AllowDBNull = false
                Me.columnSubAgentRank.AllowDBNull = false
                Me.columnSubAgentSales.AllowDBNull = false
                Me.columnTaxRate.AllowDBNull = false
                Me.columnTotalSalesComm.AllowDBNull = false
                Me.columnTotalSalesCommTax.AllowDBNull = false
                Me.columnSubAgentSalesComm.AllowDBNull = false
                Me.columnSubAgentSalesCommTax.AllowDBNull = false
                Me.columnAgencySharingRate.AllowDBNull = false
                Me.columnOverrideRate.AllowDBNull = false
                Me.columnOverrideBasis.AllowDBNull = false
                Me.columnOverrideBasis.MaxLength = 10
                Me.columnOverrideComm.AllowDBNull = false
                Me.columnOverrideCommTax.AllowDBNull = false
                Me.columnPaymentID.AllowDBNull = false
                Me.columnPaymentID.MaxLength = 19
                Me.columnPaymentFlag.AllowDBNull = false
                Me.columnEntryFlag.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnReferenceNo.AllowDBNull = false
                ' ReferenceNo, like AccountCAT, CovenantCode and qEventTrxID, allows up to 100
                ' characters.
                Me.columnReferenceNo.MaxLength = 100
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_AgentOverrideHistoryRow() As _AgentOverrideHistoryRow
                ' The new row uses this table's schema but is not in Rows until it is passed to
                ' Add_AgentOverrideHistoryRow, and every column still has to be set before that
                ' call succeeds.
                Return CType(Me.NewRow,_AgentOverrideHistoryRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base table calls this whenever it constructs a row, which is what lets the
                ' casts in Item, the Add overload, New_AgentOverrideHistoryRow and
                ' FindByqOverrideID succeed.
                Return New _AgentOverrideHistoryRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' GetRowType tells the base class which row type this table holds, for example
                ' when it builds arrays of rows.
                Return GetType(_AgentOverrideHistoryRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first and raises the untyped RowChanged event; only then is
                ' the typed event raised.
                MyBase.OnRowChanged(e)
                ' _AgentOverrideHistoryRowChangedEvent is the delegate field behind the event.
                ' Testing it skips building the event argument object when there are no
                ' subscribers.
                If (Not (Me._AgentOverrideHistoryRowChangedEvent) Is Nothing) Then
                    ' e.Row is cast to the typed row, which holds for rows this table created
                    ' through NewRowFromBuilder.
                    RaiseEvent _AgentOverrideHistoryRowChanged(Me, New _AgentOverrideHistoryRowChangeEvent(CType(e.Row,_AgentOverrideHistoryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing is raised before the proposed values are committed. An exception thrown
                ' by a handler propagates out of the edit or Add, and the change does not take
                ' effect.
                MyBase.OnRowChanging(e)
                If (Not (Me._AgentOverrideHistoryRowChangingEvent) Is Nothing) Then
                    RaiseEvent _AgentOverrideHistoryRowChanging(Me, New _AgentOverrideHistoryRowChangeEvent(CType(e.Row,_AgentOverrideHistoryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time Deleted fires, a row that existed at the last AcceptChanges has
                ' state Deleted and can be read only through DataRowVersion.Original. A row added
                ' since then is removed outright instead.
                MyBase.OnRowDeleted(e)
                If (Not (Me._AgentOverrideHistoryRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _AgentOverrideHistoryRowDeleted(Me, New _AgentOverrideHistoryRowChangeEvent(CType(e.Row,_AgentOverrideHistoryRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Handlers that need the row's current values should use Deleting, because those
                ' values are still readable at this point.
                MyBase.OnRowDeleting(e)
                If (Not (Me._AgentOverrideHistoryRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _AgentOverrideHistoryRowDeleting(Me, New _AgentOverrideHistoryRowChangeEvent(CType(e.Row,_AgentOverrideHistoryRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
