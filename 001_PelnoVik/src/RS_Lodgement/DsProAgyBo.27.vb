' Defines the column layout and typed access for a DataTable of override history rows, nested
' inside the DsProAgyBo dataset. InitClass creates 29 columns in a fixed order, makes qOverrideID
' the primary key, and sets the null and length rules. InitVars instead rebinds the column fields
' by name to columns that already exist, which Clone depends on. The column properties, the
' positional Add overload and FindByqOverrideID all read those fields, so they only work after one
' of the two initialisers has run. Rows are handed out as sp_GetAgentListing_OverrideHistoryRow by
' casting what the base DataRowCollection stores.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class sp_GetAgentListing_OverrideHistoryDataTable
            Inherits Global.System.Data.TypedTableBase(Of sp_GetAgentListing_OverrideHistoryRow)
            
            ''' <summary>
            ''' Exposes the CovenantLevel column, typed Short and non-null per InitClass. Like every
            ''' column property here, it returns the stored field as is, so it yields Nothing until
            ''' InitClass or InitVars has filled that field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantLevelColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCovenantLevel
                End Get
            End Property
            
            ''' <summary>
            ''' EntryFlag is a non-null Short column. The table sets no range on it, so any Short
            ''' value, including 0, is accepted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EntryFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEntryFlag
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInBy holds a non-null String of at most 50 characters. A longer value is rejected
            ''' with an ArgumentException when it is written into a row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' KeyInDate is a non-null Date column. A row whose KeyInDate is left as DBNull fails
            ''' the null check when it is added to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            ''' <summary>
            ''' OverrideBasis allows at most 10 characters, so an 11-character string is refused
            ''' when stored rather than truncated.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideBasisColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOverrideBasis
                End Get
            End Property
            
            ''' <summary>
            ''' OverrideComm is a Decimal column, which keeps amounts exact, unlike the Double used
            ''' for OverrideRate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOverrideComm
                End Get
            End Property
            
            ''' <summary>
            ''' OverrideRate is stored as Double, so arithmetic on it is binary floating point and a
            ''' value such as 0.1 is held only approximately.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideRateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOverrideRate
                End Get
            End Property
            
            ''' <summary>
            ''' PaymentFlag is a non-null Short column, the same type as EntryFlag and
            ''' CovenantLevel.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentFlagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentFlag
                End Get
            End Property
            
            ''' <summary>
            ''' PaymentID is a non-null String capped at 19 characters, one of the tighter length
            ''' limits set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PaymentIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPaymentID
                End Get
            End Property
            
            ''' <summary>
            ''' SubAgentRank is a non-null Integer, the same type as AgentRank.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentRankColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentRank
                End Get
            End Property
            
            ''' <summary>
            ''' SubAgentSales is a non-null Decimal amount.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSales
                End Get
            End Property
            
            ''' <summary>
            ''' SubAgentSalesComm is a non-null Decimal. The column is created with no expression,
            ''' so the table never derives it from other columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSalesComm
                End Get
            End Property
            
            ''' <summary>
            ''' TotalSalesComm is likewise a stored non-null Decimal with no expression. Keeping it
            ''' consistent with the per-agent amounts is left to whatever code fills the row.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSalesCommColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSalesComm
                End Get
            End Property
            
            ''' <summary>
            ''' qAgentcode is a non-null String of at most 15 characters, the same limit as
            ''' qFundCode and qSubAgentcode.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentcodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentcode
                End Get
            End Property
            
            ''' <summary>
            ''' qCommAssetClass allows at most 10 characters and no null.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCommAssetClassColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCommAssetClass
                End Get
            End Property
            
            ''' <summary>
            ''' qCurrencyCode is limited to 3 characters. A 3-letter code fits, while a 4-character
            ''' value raises an ArgumentException when assigned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qCurrencyCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqCurrencyCode
                End Get
            End Property
            
            ''' <summary>
            ''' qEventTrxID is a non-null String of up to 100 characters. It carries no uniqueness
            ''' rule, so several rows may share one value.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventTrxIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqEventTrxID
                End Get
            End Property
            
            ''' <summary>
            ''' qFundCode is a non-null String of at most 15 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            ''' <summary>
            ''' qOverrideID is the table's primary key column: non-null, unique and at most 25
            ''' characters. It is the column FindByqOverrideID searches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qOverrideIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqOverrideID
                End Get
            End Property
            
            ''' <summary>
            ''' qSubAgentcode is a non-null String of at most 15 characters.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSubAgentcodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqSubAgentcode
                End Get
            End Property
            
            ''' <summary>
            ''' AccPolicyNo is the only column left nullable. It is also marked ReadOnly, with a
            ''' 100-character limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccPolicyNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccPolicyNo
                End Get
            End Property
            
            ''' <summary>
            ''' OverrideCommTax is a non-null Decimal held beside OverrideComm rather than computed
            ''' from it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property OverrideCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnOverrideCommTax
                End Get
            End Property
            
            ''' <summary>
            ''' SubAgentSalesCommTax is a non-null Decimal with no expression behind it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubAgentSalesCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubAgentSalesCommTax
                End Get
            End Property
            
            ''' <summary>
            ''' TotalSalesCommTax is a non-null Decimal and the last column, at ordinal 28.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TotalSalesCommTaxColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTotalSalesCommTax
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, which includes rows marked Deleted until their changes
            ''' are accepted. Browsable(false) keeps the property out of designer property grids.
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
            ''' Default indexer, so table(i) returns the typed row at zero-based position i. An
            ''' index outside 0 to Count - 1 throws from the underlying collection.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As sp_GetAgentListing_OverrideHistoryRow
                Get
                    ' Position is the row's place in Rows, not an ordering by qOverrideID.
                    Return CType(Me.Rows(index),sp_GetAgentListing_OverrideHistoryRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed row events share one handler type, so a single handler method can be
            ''' attached to any of them.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetAgentListing_OverrideHistoryRowChanging As sp_GetAgentListing_OverrideHistoryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetAgentListing_OverrideHistoryRowChanged As sp_GetAgentListing_OverrideHistoryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetAgentListing_OverrideHistoryRowDeleting As sp_GetAgentListing_OverrideHistoryRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event sp_GetAgentListing_OverrideHistoryRowDeleted As sp_GetAgentListing_OverrideHistoryRowChangeEventHandler
            
            ''' <summary>
            ''' Appends a row already created for this table, usually by
            ''' Newsp_GetAgentListing_OverrideHistoryRow. Rows.Add throws and leaves the table
            ''' unchanged if the row belongs to another table, repeats an existing qOverrideID, or
            ''' has DBNull in any non-null column.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addsp_GetAgentListing_OverrideHistoryRow(ByVal row As sp_GetAgentListing_OverrideHistoryRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and appends a row in one call, then returns it so the caller keeps a
            ''' reference. The parameters follow the column order created in InitClass.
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
                ' NewRow gives a detached row that carries this table's schema. It is not part of
                ' Rows until the Add below.
                Dim rowsp_GetAgentListing_OverrideHistoryRow As sp_GetAgentListing_OverrideHistoryRow = CType(Me.NewRow,sp_GetAgentListing_OverrideHistoryRow)
                ' Values are positional: element k is written to the column at ordinal k, so
                ' element 23 lands in qOverrideID and element 25 in AccPolicyNo. Reordering
                ' columns in InitClass without reordering this array would put values into the
                ' wrong columns or fail on type conversion.
                Dim columnValuesArray() As Object = New Object() {AccountCAT, AgencySharingRate, AgentRank, CloseDate, CovenantCode, CovenantLevel, EntryFlag, KeyInBy, KeyInDate, OverrideBasis, OverrideComm, OverrideRate, PaymentFlag, PaymentID, SubAgentRank, SubAgentSales, SubAgentSalesComm, TotalSalesComm, qAgentcode, qCommAssetClass, qCurrencyCode, qEventTrxID, qFundCode, qOverrideID, qSubAgentcode, AccPolicyNo, OverrideCommTax, SubAgentSalesCommTax, TotalSalesCommTax}
                ' Assigning ItemArray converts each value to its column type and applies
                ' MaxLength. For example, a 4-character qCurrencyCode throws here, before the row
                ' ever reaches the table.
                rowsp_GetAgentListing_OverrideHistoryRow.ItemArray = columnValuesArray
                ' Adding enforces the primary key and the non-null rules. On failure the exception
                ' propagates and the row is never returned.
                Me.Rows.Add(rowsp_GetAgentListing_OverrideHistoryRow)
                Return rowsp_GetAgentListing_OverrideHistoryRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its primary key value and returns Nothing when no row has that
            ''' qOverrideID.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqOverrideID(ByVal qOverrideID As String) As sp_GetAgentListing_OverrideHistoryRow
                ' Rows.Find relies on the primary key set by the constraint in InitClass. String
                ' matching follows the table's CaseSensitive setting, so with it off "ab" and "AB"
                ' are treated as the same key.
                Return CType(Me.Rows.Find(New Object() {qOverrideID}),sp_GetAgentListing_OverrideHistoryRow)
            End Function
            
            ''' <summary>
            ''' Copies the schema, columns and constraints, without any rows, into a new instance of
            ''' this typed table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new object through CreateInstance, which is why the
                ' cast to the typed table is valid.
                Dim cln As sp_GetAgentListing_OverrideHistoryDataTable = CType(MyBase.Clone,sp_GetAgentListing_OverrideHistoryDataTable)
                ' Rebinds the clone's column fields to its own Columns by name. Without this step,
                ' the clone's column properties would not refer to the columns it actually
                ' contains.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Factory the base DataTable uses when cloning or copying, so the result is this typed
            ''' class rather than a plain DataTable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New sp_GetAgentListing_OverrideHistoryDataTable()
            End Function
            
            ''' <summary>
            ''' Reassigns every column field from the existing Columns collection instead of
            ''' creating new columns. It is meant for when the columns are already present, as after
            ''' Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookup is by name. Since Columns(name) yields Nothing for an absent name, a
                ' column renamed in InitClass but not here leaves its field as Nothing.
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
            
            ''' <summary>
            ''' Creates the schema from scratch in three steps: adds the 29 columns in ordinal
            ''' order, then the primary key, then the per-column null, length, uniqueness and
            ''' read-only rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column gets no expression (Nothing) and maps to an XML element. The order
                ' of these Add calls fixes the ordinals that the positional Add overload depends
                ' on, starting with AccountCAT at ordinal 0.
                Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccountCAT)
                ' AgencySharingRate is Double, while the money amounts further down are Decimal.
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
                ' OverrideComm at ordinal 10 is the first Decimal column. SubAgentSales,
                ' SubAgentSalesComm, TotalSalesComm and the three tax columns use the same type.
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
                ' qOverrideID is created at ordinal 23, matching its position in the Add
                ' overload's value array.
                Me.columnqOverrideID = New Global.System.Data.DataColumn("qOverrideID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqOverrideID)
                Me.columnqSubAgentcode = New Global.System.Data.DataColumn("qSubAgentcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSubAgentcode)
                ' AccPolicyNo sits at ordinal 25, between qSubAgentcode and the three tax columns.
                Me.columnAccPolicyNo = New Global.System.Data.DataColumn("AccPolicyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPolicyNo)
                Me.columnOverrideCommTax = New Global.System.Data.DataColumn("OverrideCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnOverrideCommTax)
                Me.columnSubAgentSalesCommTax = New Global.System.Data.DataColumn("SubAgentSalesCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubAgentSalesCommTax)
                ' TotalSalesCommTax is the last column added, at ordinal 28, giving 29 columns in
                ' all.
                Me.columnTotalSalesCommTax = New Global.System.Data.DataColumn("TotalSalesCommTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTotalSalesCommTax)
                ' The final True makes this unique constraint the table's primary key, which is
                ' what Rows.Find in FindByqOverrideID uses. Adding a second row with an existing
                ' qOverrideID raises a ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqOverrideID}, true))
                ' From here on, each column's rules are tightened. MaxLength applies to the String
                ' columns only, and values longer than it are rejected rather than cut.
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
                ' PaymentID allows up to 19 characters, so a 20-character value fails on
                ' assignment.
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
                ' qCurrencyCode gets the smallest limit in the table, 3 characters.
                Me.columnqCurrencyCode.MaxLength = 3
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                ' Being the primary key already implies non-null and unique for qOverrideID. These
                ' settings state the same rules on the column itself.
                Me.columnqOverrideID.AllowDBNull = false
                Me.columnqOverrideID.Unique = true
                Me.columnqOverrideID.MaxLength = 25
                Me.columnqSubAgentcode.AllowDBNull = false
                Me.columnqSubAgentcode.MaxLength = 15
                ' AccPolicyNo gets no AllowDBNull setting, so it alone may hold DBNull. ReadOnly
                ' stops its value from being edited once set.
                Me.columnAccPolicyNo.ReadOnly = true
                Me.columnAccPolicyNo.MaxLength = 100
                Me.columnOverrideCommTax.AllowDBNull = false
                Me.columnSubAgentSalesCommTax.AllowDBNull = false
                Me.columnTotalSalesCommTax.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with every column DBNull, since no column here has a
            ''' default value. All non-null columns must be filled before the row is passed to
            ''' Addsp_GetAgentListing_OverrideHistoryRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newsp_GetAgentListing_OverrideHistoryRow() As sp_GetAgentListing_OverrideHistoryRow
                ' The row is not in Rows yet, so Count does not include it until it is added.
                Return CType(Me.NewRow,sp_GetAgentListing_OverrideHistoryRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
