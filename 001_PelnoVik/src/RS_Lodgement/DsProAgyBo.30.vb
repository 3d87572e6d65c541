' Holds override-history records in memory as a typed table, one row per override, keyed by
' qOverrideID. InitClass builds the 31 columns in a fixed order, with their types, length limits
' and a primary key, and stores each column in a field. InitVars fills those same fields again by
' looking up column names, which is how a Clone gets its own columns. The column properties, the
' typed Add and Find methods and the indexer all work through these fields and the table's Rows
' collection. The base DataTable's row-change callbacks are passed on as typed events that carry
' the row already cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement

    Partial Public Class DsProAgyBo
        Inherits DataSet

        Partial Public Class _AgentOverrideHistoryDataTable
            Inherits TypedTableBase(Of _AgentOverrideHistoryRow)

            ''' <summary>
            ''' Returns the stored field and does no lookup by name, so it is only as current as the
            ''' last InitClass or InitVars run; the column is Decimal and rejects DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property TotalSalesCommTaxColumn() As DataColumn
                Get
                    Return Me.columnTotalSalesCommTax
                End Get
            End Property

            ''' <summary>
            ''' Decimal column that rejects DBNull, like the other commission and tax amount columns
            ''' in this table.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SubAgentSalesCommColumn() As DataColumn
                Get
                    Return Me.columnSubAgentSalesComm
                End Get
            End Property

            ''' <summary>
            ''' Returns the field that InitVars rebinds after cloning, so on a Clone it refers to
            ''' the copy's own column and not to the source's.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property SubAgentSalesCommTaxColumn() As DataColumn
                Get
                    Return Me.columnSubAgentSalesCommTax
                End Get
            End Property

            ''' <summary>
            ''' AgencySharingRate is stored as Double, not Decimal, which is also true of TaxRate
            ''' and OverrideRate, so the rate columns and the amount columns are of different
            ''' numeric types.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property AgencySharingRateColumn() As DataColumn
                Get
                    Return Me.columnAgencySharingRate
                End Get
            End Property

            ''' <summary>
            ''' Double column that rejects DBNull; any arithmetic that mixes it with the Decimal
            ''' amount columns needs an explicit conversion.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OverrideRateColumn() As DataColumn
                Get
                    Return Me.columnOverrideRate
                End Get
            End Property

            ''' <summary>
            ''' String column limited to 10 characters by InitClass; a longer value is rejected when
            ''' it is assigned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OverrideBasisColumn() As DataColumn
                Get
                    Return Me.columnOverrideBasis
                End Get
            End Property

            ''' <summary>
            ''' Decimal amount column; InitClass gives it no default value, so a row must be given a
            ''' value here before it is added.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OverrideCommColumn() As DataColumn
                Get
                    Return Me.columnOverrideComm
                End Get
            End Property

            ''' <summary>
            ''' Decimal column that rejects DBNull, placed directly after OverrideComm in the column
            ''' order that ItemArray follows.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property OverrideCommTaxColumn() As DataColumn
                Get
                    Return Me.columnOverrideCommTax
                End Get
            End Property

            ''' <summary>
            ''' String column limited to 19 characters; like every column here, it cannot hold
            ''' DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaymentIDColumn() As DataColumn
                Get
                    Return Me.columnPaymentID
                End Get
            End Property

            ''' <summary>
            ''' Short (Int16) column, so values outside -32768 to 32767 cannot be stored.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property PaymentFlagColumn() As DataColumn
                Get
                    Return Me.columnPaymentFlag
                End Get
            End Property

            ''' <summary>
            ''' Short column that rejects DBNull; it has no default value, so it must be set
            ''' explicitly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property EntryFlagColumn() As DataColumn
                Get
                    Return Me.columnEntryFlag
                End Get
            End Property

            ''' <summary>
            ''' String column limited to 50 characters.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property

            ''' <summary>
            ''' Date column that rejects DBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property

            ''' <summary>
            ''' String column limited to 50 characters; the name is used as written when InitVars
            ''' looks it up, so renaming it means changing both InitClass and InitVars.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property qStockCodeColumn() As DataColumn
                Get
                    Return Me.columnqStockCode
                End Get
            End Property

            ''' <summary>
            ''' Last column in the order set by InitClass, so it is the last value in the ItemArray
            ''' built by the long Add overload; it is limited to 100 characters.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public ReadOnly Property ReferenceNoColumn() As DataColumn
                Get
                    Return Me.columnReferenceNo
                End Get
            End Property

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
             Browsable(False)> _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, which includes rows marked Deleted until
                    ' AcceptChanges removes them, so this can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property

            ''' <summary>
            ''' The cast always succeeds because NewRowFromBuilder makes every row of this table a
            ''' _AgentOverrideHistoryRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _AgentOverrideHistoryRow
                Get
                    ' An index below zero or at least Count makes the DataRowCollection indexer
                    ' throw and does not return Nothing.
                    Return CType(Me.Rows(index), _AgentOverrideHistoryRow)
                End Get
            End Property

            ''' <summary>
            ''' Raised from OnRowChanging, before the change is committed and after the base
            ''' handlers have run.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _AgentOverrideHistoryRowChanging As _AgentOverrideHistoryRowChangeEventHandler

            ''' <summary>
            ''' Raised from OnRowChanged, after the change has been applied.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _AgentOverrideHistoryRowChanged As _AgentOverrideHistoryRowChangeEventHandler

            ''' <summary>
            ''' Raised from OnRowDeleting, while the row's values can still be read.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _AgentOverrideHistoryRowDeleting As _AgentOverrideHistoryRowChangeEventHandler

            ''' <summary>
            ''' Raised from OnRowDeleted, when the row is already in the Deleted state and reading
            ''' its current values throws.
            ''' </summary>
            <GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Event _AgentOverrideHistoryRowDeleted As _AgentOverrideHistoryRowChangeEventHandler

            ''' <summary>
            ''' Adds a row that the caller has already built, usually one from
            ''' New_AgentOverrideHistoryRow.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Sub Add_AgentOverrideHistoryRow(ByVal row As _AgentOverrideHistoryRow)

                ' Rows.Add throws if the row already belongs to a table, if its qOverrideID
                ' duplicates an existing key, or if any column still holds DBNull, because every
                ' column disallows nulls.
                Me.Rows.Add(row)

            End Sub

            ''' <summary>
            ''' Builds and adds a row in one call; the 31 parameters follow the exact order of the
            ''' columns in InitClass, since they are copied by position and not by name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overloads Function Add_AgentOverrideHistoryRow(ByVal qOverrideID As String, ByVal CloseDate As Date, ByVal qEventTrxID As String, ByVal qAgentcode As String, ByVal qSubAgentcode As String, ByVal qFundCode As String, ByVal qCommAssetClass As String, ByVal AccountCAT As String, ByVal qCurrencyCode As String, ByVal CovenantCode As String, ByVal CovenantLevel As Short, ByVal AgentRank As Integer, ByVal SubAgentRank As Integer, ByVal SubAgentSales As Decimal, ByVal TaxRate As Double, ByVal TotalSalesComm As Decimal, ByVal TotalSalesCommTax As Decimal, ByVal SubAgentSalesComm As Decimal, ByVal SubAgentSalesCommTax As Decimal, ByVal AgencySharingRate As Double, ByVal OverrideRate As Double, ByVal OverrideBasis As String, ByVal OverrideComm As Decimal, ByVal OverrideCommTax As Decimal, ByVal PaymentID As String, ByVal PaymentFlag As Short, ByVal EntryFlag As Short, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal qStockCode As String, ByVal ReferenceNo As String) As _AgentOverrideHistoryRow
                ' NewRow returns a detached row of the typed class, so if a later step throws,
                ' nothing has been added to the table.
                Dim row As _AgentOverrideHistoryRow = CType(Me.NewRow, _AgentOverrideHistoryRow)
                ' Position decides which column each value goes to: element 0 becomes qOverrideID,
                ' element 13 becomes SubAgentSales and element 30 becomes ReferenceNo. Changing
                ' the column order in InitClass without changing this array puts values in the
                ' wrong columns.
                Dim columnValuesArray() As Object = New Object() {qOverrideID, CloseDate, qEventTrxID, qAgentcode, qSubAgentcode, qFundCode, qCommAssetClass, AccountCAT, qCurrencyCode, CovenantCode, CovenantLevel, AgentRank, SubAgentRank, SubAgentSales, TaxRate, TotalSalesComm, TotalSalesCommTax, SubAgentSalesComm, SubAgentSalesCommTax, AgencySharingRate, OverrideRate, OverrideBasis, OverrideComm, OverrideCommTax, PaymentID, PaymentFlag, EntryFlag, KeyInBy, KeyInDate, qStockCode, ReferenceNo}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' four-character qCurrencyCode, whose limit is 3, is rejected here, before the row
                ' reaches Rows.Add.
                row.ItemArray = columnValuesArray
                ' The uniqueness and non-null checks happen here, so a duplicate qOverrideID fails
                ' at this line even though the row was filled without error.
                Me.Rows.Add(row)
                ' Returns the row that is now in the table, so the caller can keep changing it,
                ' and those changes raise the Changing and Changed events.
                Return row
            End Function

            ''' <summary>
            ''' Looks up a row by the single-column primary key that InitClass sets on qOverrideID.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function FindByqOverrideID(ByVal qOverrideID As String) As _AgentOverrideHistoryRow
                ' Rows.Find needs a primary key, which exists because the constraint in InitClass
                ' is created with isPrimaryKey True; when no row matches, Nothing is returned and
                ' no exception is thrown.
                Return CType(Me.Rows.Find(New Object() {qOverrideID}), _AgentOverrideHistoryRow)
            End Function

            ''' <summary>
            ''' Copies the schema only, without rows, and then rebinds the column fields so that the
            ''' copy's typed properties point to its own columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Overrides Function Clone() As DataTable
                ' The cast works because the base Clone creates the new table through
                ' CreateInstance, which returns this type.
                Dim cln As _AgentOverrideHistoryDataTable = CType(MyBase.Clone, _AgentOverrideHistoryDataTable)
                ' Without this call, the copy's column fields would not be set from the copy's own
                ' Columns collection.
                cln.InitVars()
                Return cln
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets the base class create a new table of this typed class, not a plain
                ' DataTable, whenever it needs a fresh instance.
                Return New _AgentOverrideHistoryDataTable()
            End Function

            ''' <summary>
            ''' Sets every column field by name from the existing Columns collection; the names must
            ''' match those used in InitClass exactly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Friend Sub InitVars()
                ' The DataColumnCollection string indexer returns Nothing for a name it does not
                ' find, so a mismatched name leaves the field as Nothing without raising an error.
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
                ' The 31 lookups cover every column created in InitClass, so each column property
                ' has a field set after this runs.
                Me.columnReferenceNo = MyBase.Columns("ReferenceNo")
            End Sub

            ''' <summary>
            ''' Creates the table's schema, with the columns in their positional order, followed by
            ''' the key constraint and the per-column limits.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Private Sub InitClass()
                ' The order of these Add calls fixes each column's ordinal, which the ItemArray in
                ' the long Add overload depends on.
                Me.columnqOverrideID = New DataColumn("qOverrideID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOverrideID)
                Me.columnCloseDate = New DataColumn("CloseDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCloseDate)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnqAgentcode = New DataColumn("qAgentcode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentcode)
                Me.columnqSubAgentcode = New DataColumn("qSubAgentcode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubAgentcode)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqCommAssetClass = New DataColumn("qCommAssetClass", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCommAssetClass)
                Me.columnAccountCAT = New DataColumn("AccountCAT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                Me.columnqCurrencyCode = New DataColumn("qCurrencyCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCurrencyCode)
                Me.columnCovenantCode = New DataColumn("CovenantCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantCode)
                ' CovenantLevel, PaymentFlag and EntryFlag are Short; AgentRank and SubAgentRank
                ' are Integer.
                Me.columnCovenantLevel = New DataColumn("CovenantLevel", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantLevel)
                Me.columnAgentRank = New DataColumn("AgentRank", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgentRank)
                Me.columnSubAgentRank = New DataColumn("SubAgentRank", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentRank)
                Me.columnSubAgentSales = New DataColumn("SubAgentSales", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSales)
                ' TaxRate is Double, while the amount columns that follow are Decimal.
                Me.columnTaxRate = New DataColumn("TaxRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTaxRate)
                Me.columnTotalSalesComm = New DataColumn("TotalSalesComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesComm)
                Me.columnTotalSalesCommTax = New DataColumn("TotalSalesCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesCommTax)
                Me.columnSubAgentSalesComm = New DataColumn("SubAgentSalesComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesComm)
                Me.columnSubAgentSalesCommTax = New DataColumn("SubAgentSalesCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesCommTax)
                Me.columnAgencySharingRate = New DataColumn("AgencySharingRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAgencySharingRate)
                Me.columnOverrideRate = New DataColumn("OverrideRate", GetType(Double), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideRate)
                Me.columnOverrideBasis = New DataColumn("OverrideBasis", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideBasis)
                Me.columnOverrideComm = New DataColumn("OverrideComm", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideComm)
                Me.columnOverrideCommTax = New DataColumn("OverrideCommTax", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideCommTax)
                Me.columnPaymentID = New DataColumn("PaymentID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentID)
                Me.columnPaymentFlag = New DataColumn("PaymentFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentFlag)
                Me.columnEntryFlag = New DataColumn("EntryFlag", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEntryFlag)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnReferenceNo = New DataColumn("ReferenceNo", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnReferenceNo)
                ' The True argument makes this constraint the table's primary key on qOverrideID,
                ' which FindByqOverrideID needs and which rejects a second row with the same id.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqOverrideID}, True))
                ' The key column must always have a value; this and every later AllowDBNull =
                ' False line means no column in this table accepts DBNull.
                Me.columnqOverrideID.AllowDBNull = False
                ' Sets the column's own Unique flag to match the key constraint added above.
                Me.columnqOverrideID.Unique = True
                ' Key values longer than 25 characters cannot be stored.
                Me.columnqOverrideID.MaxLength = 25
                ' CloseDate has no default value, so with nulls disallowed a new row must be given
                ' a date before it is added.
                Me.columnCloseDate.AllowDBNull = False
                Me.columnqEventTrxID.AllowDBNull = False
                Me.columnqEventTrxID.MaxLength = 100
                Me.columnqAgentcode.AllowDBNull = False
                Me.columnqAgentcode.MaxLength = 15
                Me.columnqSubAgentcode.AllowDBNull = False
                Me.columnqSubAgentcode.MaxLength = 15
                Me.columnqFundCode.AllowDBNull = False
                Me.columnqFundCode.MaxLength = 15
                Me.columnqCommAssetClass.AllowDBNull = False
                Me.columnqCommAssetClass.MaxLength = 10
                Me.columnAccountCAT.AllowDBNull = False
                Me.columnAccountCAT.MaxLength = 100
                Me.columnqCurrencyCode.AllowDBNull = False
                ' A limit of 3 characters, so a four-character code is rejected when it is
                ' assigned.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnCovenantCode.AllowDBNull = False
                Me.columnCovenantCode.MaxLength = 100
                Me.columnCovenantLevel.AllowDBNull = False
                Me.columnAgentRank.AllowDBNull = False
                Me.columnSubAgentRank.AllowDBNull = False
                Me.columnSubAgentSales.AllowDBNull = False
                Me.columnTaxRate.AllowDBNull = False
                Me.columnTotalSalesComm.AllowDBNull = False
                Me.columnTotalSalesCommTax.AllowDBNull = False
                Me.columnSubAgentSalesComm.AllowDBNull = False
                Me.columnSubAgentSalesCommTax.AllowDBNull = False
                Me.columnAgencySharingRate.AllowDBNull = False
                Me.columnOverrideRate.AllowDBNull = False
                Me.columnOverrideBasis.AllowDBNull = False
                Me.columnOverrideBasis.MaxLength = 10
                Me.columnOverrideComm.AllowDBNull = False
                Me.columnOverrideCommTax.AllowDBNull = False
                Me.columnPaymentID.AllowDBNull = False
                ' PaymentID is limited to 19 characters and is required on every row.
                Me.columnPaymentID.MaxLength = 19
                Me.columnPaymentFlag.AllowDBNull = False
                Me.columnEntryFlag.AllowDBNull = False
                Me.columnKeyInBy.AllowDBNull = False
                Me.columnKeyInBy.MaxLength = 50
                ' KeyInDate, like CloseDate, must be supplied; the table does not fill it in.
                Me.columnKeyInDate.AllowDBNull = False
                Me.columnqStockCode.AllowDBNull = False
                Me.columnqStockCode.MaxLength = 50
                Me.columnReferenceNo.AllowDBNull = False
                ' The last length limit; from here on every column is required and every string
                ' column has a maximum length.
                Me.columnReferenceNo.MaxLength = 100
            End Sub

            ''' <summary>
            ''' Returns a detached typed row that is not yet in Rows; every column must be filled
            ''' before it is passed to Add_AgentOverrideHistoryRow, or the add fails on a null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Public Function New_AgentOverrideHistoryRow() As _AgentOverrideHistoryRow
                Return CType(Me.NewRow, _AgentOverrideHistoryRow)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This is what makes NewRow, and rows loaded into the table, instances of the
                ' typed row class, which every CType in this class relies on.
                Return New _AgentOverrideHistoryRow(builder)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Function GetRowType() As System.Type
                ' Gives the base class the typed row class to use when it needs the row type, for
                ' example to make arrays of rows.
                Return GetType(_AgentOverrideHistoryRow)
            End Function

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so handlers attached to the plain RowChanged event
                ' see the change before the typed event is raised.
                MyBase.OnRowChanged(e)
                RaiseEvent _AgentOverrideHistoryRowChanged(Me, New _AgentOverrideHistoryRowChangeEvent(CType(e.Row, _AgentOverrideHistoryRow), e.Action))
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                ' A handler that throws here stops the proposed change, because this runs before
                ' the change is committed.
                RaiseEvent _AgentOverrideHistoryRowChanging(Me, New _AgentOverrideHistoryRowChangeEvent(CType(e.Row, _AgentOverrideHistoryRow), e.Action))
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is in the Deleted state, so handlers can read only its
                ' original version, not its current values.
                MyBase.OnRowDeleted(e)
                RaiseEvent _AgentOverrideHistoryRowDeleted(Me, New _AgentOverrideHistoryRowChangeEvent(CType(e.Row, _AgentOverrideHistoryRow), e.Action))
            End Sub

            <DebuggerNonUserCodeAttribute(), _
             GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                ' Raised before the deletion takes effect, so handlers can still read the row's
                ' current values.
                RaiseEvent _AgentOverrideHistoryRowDeleting(Me, New _AgentOverrideHistoryRowChangeEvent(CType(e.Row, _AgentOverrideHistoryRow), e.Action))
            End Sub

        End Class

    End Class

End Namespace
