' Defines the typed table that holds rows of the sp_GetAgentListing_OverrideHistory result inside
' the DsProAgyBo DataSet, with one DataColumn field per result column and typed accessors over
' them. InitClass builds the 29 columns in a fixed order, sets their types, null rules and string
' lengths, and makes qOverrideID the primary key. InitVars reads those same columns back into the
' fields by name when a table already has them, as Clone does. Rows come from NewRow as typed rows
' and are filled either one column at a time or by position through the long Add overload. They
' are checked against the key and null rules when added to Rows, and FindByqOverrideID then looks
' them up through that primary key.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Namespace RS_QUAMEFEN
Partial Public Class DsProAgyBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sp_GetAgentListing_OverrideHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_GetAgentListing_OverrideHistoryRow)
        
        ''' <summary>
        ''' Returns the column field set by InitClass or InitVars; the column holds a Short and may
        ''' not be DBNull. The other column properties below work the same way, so each returns
        ''' Nothing until one of those two methods has filled its field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CovenantLevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCovenantLevel
            End Get
        End Property
        
        ''' <summary>
        ''' EntryFlag is a Short column that refuses DBNull, so a row needs a value here before it
        ''' can be added to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EntryFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntryFlag
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInBy holds strings of at most 50 characters; a longer value is rejected with an
        ''' ArgumentException when it is assigned to a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        ''' <summary>
        ''' KeyInDate and CloseDate are the only Date columns, and neither accepts DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' OverrideBasis shares the 10-character limit with qCommAssetClass; only qCurrencyCode has
        ''' a shorter limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideBasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideBasis
            End Get
        End Property
        
        ''' <summary>
        ''' OverrideComm is stored as Decimal, while OverrideRate and AgencySharingRate are Double;
        ''' every Comm, Sales and Tax amount column in this table is Decimal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideComm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideRate
            End Get
        End Property
        
        ''' <summary>
        ''' PaymentFlag is a Short, like EntryFlag and CovenantLevel; no range is enforced on it, so
        ''' any Short value is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentFlag
            End Get
        End Property
        
        ''' <summary>
        ''' PaymentID strings may be up to 19 characters long and may not be DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentID
            End Get
        End Property
        
        ''' <summary>
        ''' SubAgentRank and AgentRank are the only Integer columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentRankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentRank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubAgentSales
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
        Public ReadOnly Property TotalSalesCommColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesComm
            End Get
        End Property
        
        ''' <summary>
        ''' qAgentcode, qFundCode and qSubAgentcode each allow up to 15 characters and must be
        ''' filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqAgentcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCommAssetClass
            End Get
        End Property
        
        ''' <summary>
        ''' qCurrencyCode allows at most 3 characters, so a 4-character value throws as soon as it
        ''' is set on a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCurrencyCode
            End Get
        End Property
        
        ''' <summary>
        ''' qEventTrxID allows up to 100 characters, the same limit as AccountCAT, CovenantCode and
        ''' AccPolicyNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqEventTrxID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        ''' <summary>
        ''' qOverrideID is the column behind the table's primary key. FindByqOverrideID searches on
        ''' it, and adding a second row with an equal value fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qOverrideIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqOverrideID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSubAgentcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqSubAgentcode
            End Get
        End Property
        
        ''' <summary>
        ''' AccPolicyNo is the only column that accepts DBNull, and it becomes read-only once its
        ''' row belongs to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccPolicyNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccPolicyNo
            End Get
        End Property
        
        ''' <summary>
        ''' OverrideCommTax, SubAgentSalesCommTax and TotalSalesCommTax are Decimal columns that
        ''' must hold a value before a row is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OverrideCommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverrideCommTax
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
        Public ReadOnly Property TotalSalesCommTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSalesCommTax
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count, which still includes rows marked Deleted until AcceptChanges removes
        ''' them, so it can be larger than the number of live rows. Browsable(false) hides it from
        ''' designer property grids.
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
        ''' Indexes straight into Rows, so an index outside 0 to Count - 1 throws. The cast assumes
        ''' every row in the table is of the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetAgentListing_OverrideHistoryRow
            Get
                Return CType(Me.Rows(index),sp_GetAgentListing_OverrideHistoryRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds an existing row. The row must not belong to any table yet, every column except
        ''' AccPolicyNo must hold a value, and its qOverrideID must not equal that of a row already
        ''' here; otherwise Rows.Add throws and the row stays out of the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addsp_GetAgentListing_OverrideHistoryRow(ByVal row As sp_GetAgentListing_OverrideHistoryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. Arguments are matched to columns by position,
        ''' not by name, so their order must stay identical to the order in which InitClass adds
        ''' columns: the 11th argument, OverrideComm, lands in column index 10, which InitClass
        ''' creates as OverrideComm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addsp_GetAgentListing_OverrideHistoryRow( _
                    ByVal AccountCAT As String,  _
                    ByVal AgencySharingRate As Double,  _
                    ByVal AgentRank As Integer,  _
                    ByVal CloseDate As Date,  _
                    ByVal CovenantCode As String,  _
                    ByVal CovenantLevel As Short,  _
                    ByVal EntryFlag As Short,  _
                    ByVal KeyInBy As String,  _
                    ByVal KeyInDate As Date,  _
                    ByVal OverrideBasis As String,  _
                    ByVal OverrideComm As Decimal,  _
                    ByVal OverrideRate As Double,  _
                    ByVal PaymentFlag As Short,  _
                    ByVal PaymentID As String,  _
                    ByVal SubAgentRank As Integer,  _
                    ByVal SubAgentSales As Decimal,  _
                    ByVal SubAgentSalesComm As Decimal,  _
                    ByVal TotalSalesComm As Decimal,  _
                    ByVal qAgentcode As String,  _
                    ByVal qCommAssetClass As String,  _
                    ByVal qCurrencyCode As String,  _
                    ByVal qEventTrxID As String,  _
                    ByVal qFundCode As String,  _
                    ByVal qOverrideID As String,  _
                    ByVal qSubAgentcode As String,  _
                    ByVal AccPolicyNo As String,  _
                    ByVal OverrideCommTax As Decimal,  _
                    ByVal SubAgentSalesCommTax As Decimal,  _
                    ByVal TotalSalesCommTax As Decimal) As sp_GetAgentListing_OverrideHistoryRow
            ' NewRow yields a detached typed row in which every column starts as DBNull.
            Dim rowsp_GetAgentListing_OverrideHistoryRow As sp_GetAgentListing_OverrideHistoryRow = CType(Me.NewRow,sp_GetAgentListing_OverrideHistoryRow)
            ' The array has 29 entries, one per column in InitClass order. AccPolicyNo can be set
            ' here despite being read-only, because the row is not yet in the table.
            Dim columnValuesArray() As Object = New Object() {AccountCAT, AgencySharingRate, AgentRank, CloseDate, CovenantCode, CovenantLevel, EntryFlag, KeyInBy, KeyInDate, OverrideBasis, OverrideComm, OverrideRate, PaymentFlag, PaymentID, SubAgentRank, SubAgentSales, SubAgentSalesComm, TotalSalesComm, qAgentcode, qCommAssetClass, qCurrencyCode, qEventTrxID, qFundCode, qOverrideID, qSubAgentcode, AccPolicyNo, OverrideCommTax, SubAgentSalesCommTax, TotalSalesCommTax}
            ' Assigning ItemArray stores the values in order and checks each one against its
            ' column's type and MaxLength. A string over its limit, such as a 26-character
            ' qOverrideID against the limit of 25, throws before the row reaches the table.
            rowsp_GetAgentListing_OverrideHistoryRow.ItemArray = columnValuesArray
            ' Adding enforces the null rules and the qOverrideID primary key; on a duplicate key a
            ' ConstraintException propagates and no row is returned.
            Me.Rows.Add(rowsp_GetAgentListing_OverrideHistoryRow)
            Return rowsp_GetAgentListing_OverrideHistoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqOverrideID(ByVal qOverrideID As String) As sp_GetAgentListing_OverrideHistoryRow
            ' Find works here only because InitClass made qOverrideID the primary key. It returns
            ' Nothing when no row matches, and string matching follows the table's CaseSensitive
            ' setting.
            Return CType(Me.Rows.Find(New Object() {qOverrideID}),sp_GetAgentListing_OverrideHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance and copies the schema
            ' but none of the rows.
            Dim cln As sp_GetAgentListing_OverrideHistoryDataTable = CType(MyBase.Clone,sp_GetAgentListing_OverrideHistoryDataTable)
            ' InitVars then points the clone's column fields at the clone's own columns by name;
            ' without it, the typed column properties on the clone would not refer to the clone's
            ' columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs a fresh table of the same kind, as in Clone,
            ' so the result is this typed table rather than a plain DataTable.
            Return New sp_GetAgentListing_OverrideHistoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, and the name indexer returns Nothing for an unknown
            ' name, so a renamed or missing column leaves its field Nothing instead of failing
            ' here.
            Me.columnAccountCAT = MyBase.Columns("AccountCAT")
            Me.columnAgencySharingRate = MyBase.Columns("AgencySharingRate")
            Me.columnAgentRank = MyBase.Columns("AgentRank")
            Me.columnCloseDate = MyBase.Columns("CloseDate")
            Me.columnCovenantCode = MyBase.Columns("CovenantCode")
            Me.columnCovenantLevel = MyBase.Columns("CovenantLevel")
            Me.columnEntryFlag = MyBase.Columns("EntryFlag")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnOverrideBasis = MyBase.Columns("OverrideBasis")
            Me.columnOverrideComm = MyBase.Columns("OverrideComm")
            Me.columnOverrideRate = MyBase.Columns("OverrideRate")
            Me.columnPaymentFlag = MyBase.Columns("PaymentFlag")
            Me.columnPaymentID = MyBase.Columns("PaymentID")
            Me.columnSubAgentRank = MyBase.Columns("SubAgentRank")
            Me.columnSubAgentSales = MyBase.Columns("SubAgentSales")
            Me.columnSubAgentSalesComm = MyBase.Columns("SubAgentSalesComm")
            Me.columnTotalSalesComm = MyBase.Columns("TotalSalesComm")
            Me.columnqAgentcode = MyBase.Columns("qAgentcode")
            Me.columnqCommAssetClass = MyBase.Columns("qCommAssetClass")
            Me.columnqCurrencyCode = MyBase.Columns("qCurrencyCode")
            Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqOverrideID = MyBase.Columns("qOverrideID")
            Me.columnqSubAgentcode = MyBase.Columns("qSubAgentcode")
            Me.columnAccPolicyNo = MyBase.Columns("AccPolicyNo")
            Me.columnOverrideCommTax = MyBase.Columns("OverrideCommTax")
            Me.columnSubAgentSalesCommTax = MyBase.Columns("SubAgentSalesCommTax")
            Me.columnTotalSalesCommTax = MyBase.Columns("TotalSalesCommTax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added fixes their ordinals, and with them the
            ' positional order used by the long Add overload. MappingType.Element makes each
            ' column serialize as an XML child element.
            Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCAT)
            Me.columnAgencySharingRate = New Global.System.Data.DataColumn("AgencySharingRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencySharingRate)
            Me.columnAgentRank = New Global.System.Data.DataColumn("AgentRank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentRank)
            Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseDate)
            Me.columnCovenantCode = New Global.System.Data.DataColumn("CovenantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCovenantCode)
            Me.columnCovenantLevel = New Global.System.Data.DataColumn("CovenantLevel", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCovenantLevel)
            Me.columnEntryFlag = New Global.System.Data.DataColumn("EntryFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryFlag)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnOverrideBasis = New Global.System.Data.DataColumn("OverrideBasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideBasis)
            Me.columnOverrideComm = New Global.System.Data.DataColumn("OverrideComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideComm)
            Me.columnOverrideRate = New Global.System.Data.DataColumn("OverrideRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideRate)
            Me.columnPaymentFlag = New Global.System.Data.DataColumn("PaymentFlag", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentFlag)
            Me.columnPaymentID = New Global.System.Data.DataColumn("PaymentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentID)
            Me.columnSubAgentRank = New Global.System.Data.DataColumn("SubAgentRank", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentRank)
            Me.columnSubAgentSales = New Global.System.Data.DataColumn("SubAgentSales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentSales)
            Me.columnSubAgentSalesComm = New Global.System.Data.DataColumn("SubAgentSalesComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentSalesComm)
            Me.columnTotalSalesComm = New Global.System.Data.DataColumn("TotalSalesComm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSalesComm)
            Me.columnqAgentcode = New Global.System.Data.DataColumn("qAgentcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqAgentcode)
            Me.columnqCommAssetClass = New Global.System.Data.DataColumn("qCommAssetClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCommAssetClass)
            Me.columnqCurrencyCode = New Global.System.Data.DataColumn("qCurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCurrencyCode)
            Me.columnqEventTrxID = New Global.System.Data.DataColumn("qEventTrxID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqEventTrxID)
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqOverrideID = New Global.System.Data.DataColumn("qOverrideID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqOverrideID)
            Me.columnqSubAgentcode = New Global.System.Data.DataColumn("qSubAgentcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqSubAgentcode)
            Me.columnAccPolicyNo = New Global.System.Data.DataColumn("AccPolicyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccPolicyNo)
            Me.columnOverrideCommTax = New Global.System.Data.DataColumn("OverrideCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOverrideCommTax)
            Me.columnSubAgentSalesCommTax = New Global.System.Data.DataColumn("SubAgentSalesCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubAgentSalesCommTax)
            Me.columnTotalSalesCommTax = New Global.System.Data.DataColumn("TotalSalesCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSalesCommTax)
            ' The final true marks this constraint as the primary key. That is what lets Rows.Find
            ' in FindByqOverrideID search on qOverrideID, and what rejects duplicate qOverrideID
            ' values on add.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqOverrideID}, true))
            ' From here on the null and length rules are set: every column except AccPolicyNo gets
            ' AllowDBNull = false, and MaxLength is given only to String columns.
            Me.columnAccountCAT.AllowDBNull = false
            Me.columnAccountCAT.MaxLength = 100
            Me.columnAgencySharingRate.AllowDBNull = false
            Me.columnAgentRank.AllowDBNull = false
            Me.columnCloseDate.AllowDBNull = false
            Me.columnCovenantCode.AllowDBNull = false
            Me.columnCovenantCode.MaxLength = 100
            Me.columnCovenantLevel.AllowDBNull = false
            Me.columnEntryFlag.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnOverrideBasis.AllowDBNull = false
            Me.columnOverrideBasis.MaxLength = 10
            Me.columnOverrideComm.AllowDBNull = false
            Me.columnOverrideRate.AllowDBNull = false
            Me.columnPaymentFlag.AllowDBNull = false
            Me.columnPaymentID.AllowDBNull = false
            ' The PaymentID limit of 19 is checked whenever a value is assigned, not only when the
            ' row is added.
            Me.columnPaymentID.MaxLength = 19
            Me.columnSubAgentRank.AllowDBNull = false
            Me.columnSubAgentSales.AllowDBNull = false
            Me.columnSubAgentSalesComm.AllowDBNull = false
            Me.columnTotalSalesComm.AllowDBNull = false
            Me.columnqAgentcode.AllowDBNull = false
            Me.columnqAgentcode.MaxLength = 15
            Me.columnqCommAssetClass.AllowDBNull = false
            Me.columnqCommAssetClass.MaxLength = 10
            Me.columnqCurrencyCode.AllowDBNull = false
            Me.columnqCurrencyCode.MaxLength = 3
            Me.columnqEventTrxID.AllowDBNull = false
            Me.columnqEventTrxID.MaxLength = 100
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            ' qOverrideID must be present, unique and at most 25 characters long, matching the
            ' primary key set above.
            Me.columnqOverrideID.AllowDBNull = false
            Me.columnqOverrideID.Unique = true
            Me.columnqOverrideID.MaxLength = 25
            Me.columnqSubAgentcode.AllowDBNull = false
            Me.columnqSubAgentcode.MaxLength = 15
            ' ReadOnly blocks changes once the row is in the table, where an assignment throws
            ' ReadOnlyException. No AllowDBNull line follows, so this column keeps accepting
            ' DBNull.
            Me.columnAccPolicyNo.ReadOnly = true
            Me.columnAccPolicyNo.MaxLength = 100
            Me.columnOverrideCommTax.AllowDBNull = false
            Me.columnSubAgentSalesCommTax.AllowDBNull = false
            Me.columnTotalSalesCommTax.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newsp_GetAgentListing_OverrideHistoryRow() As sp_GetAgentListing_OverrideHistoryRow
            ' Returns a detached typed row with every column at DBNull. The caller must fill each
            ' column other than AccPolicyNo before passing the row to
            ' Addsp_GetAgentListing_OverrideHistoryRow; leaving KeyInDate unset, for example,
            ' makes the add fail with a NoNullAllowedException.
            Return CType(Me.NewRow,sp_GetAgentListing_OverrideHistoryRow)
        End Function
        
    End Class
    
End Class
End Namespace
