' A typed DataTable whose InitClass builds 28 typed columns with their null rules, length limits
' and a primary key on qBreachID, while InitVars later looks the same columns up by name so that
' Clone can rebind them. Rows come in through NewAML_BreachWorkRow plus AddAML_BreachWorkRow, or
' through the 28-argument overload. They are read back by index or by FindByqBreachID and removed
' through RemoveAML_BreachWorkRow. Each base row event is passed to the base class first and then
' re-raised as a typed event that carries the row cast to AML_BreachWorkRow. GetTypedTableSchema
' describes the table for XML schema consumers and adds the dataset schema to a schema set unless
' an equal copy is already found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        Partial Public Class AML_BreachWorkDataTable
            Inherits TypedTableBase(Of AML_BreachWorkRow)
            
            ''' <summary>
            ''' Returns whatever InitClass or InitVars last stored in the field, so callers can use
            ''' the column object in indexers, filters or lookups without repeating the name string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ArchiveFlagColumn() As DataColumn
                Get
                    Return Me.columnArchiveFlag
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass makes ArchiveDate required, so every row must carry a date here even when
            ''' ArchiveFlag is False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ArchiveDateColumn() As DataColumn
                Get
                    Return Me.columnArchiveDate
                End Get
            End Property
            
            ''' <summary>
            ''' BaseRuleCode is required and limited to 50 characters by InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BaseRuleCodeColumn() As DataColumn
                Get
                    Return Me.columnBaseRuleCode
                End Get
            End Property
            
            ''' <summary>
            ''' ClientName is required and limited to 100 characters, so a 101-character name is
            ''' refused when it is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientNameColumn() As DataColumn
                Get
                    Return Me.columnClientName
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count live, so the value includes rows marked Deleted that have not yet
            ''' been accepted; Browsable(false) only hides it from property grids.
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
            ''' The index is zero-based into Rows: with 3 rows, indexes 0 to 2 are valid and 3
            ''' raises IndexOutOfRangeException. The cast holds because NewRowFromBuilder gives this
            ''' table only AML_BreachWorkRow rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AML_BreachWorkRow
                Get
                    Return CType(Me.Rows(index),AML_BreachWorkRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides further down, after the base
            ''' DataTable events; handlers receive Me as sender and an event object built from the
            ''' typed row and the action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachWorkRowChanging As AML_BreachWorkRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachWorkRowChanged As AML_BreachWorkRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachWorkRowDeleting As AML_BreachWorkRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_BreachWorkRowDeleted As AML_BreachWorkRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from NewAML_BreachWorkRow on this same table. A row owned by
            ''' another table raises ArgumentException, a repeated qBreachID raises
            ''' ConstraintException, and since no column has a default, any required column left
            ''' unset makes Add refuse the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddAML_BreachWorkRow(ByVal row As AML_BreachWorkRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Takes one argument per column, in the column order set by InitClass. Every parameter
            ''' is a value type or a string, so this overload cannot request DBNull, and passing
            ''' Nothing for a string leaves a required column empty, so the row is refused.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddAML_BreachWorkRow( _
                        ByVal qBreachID As String,  _
                        ByVal qEventTrxID As String,  _
                        ByVal TransactionDate As Date,  _
                        ByVal qFundCode As String,  _
                        ByVal CustomerID As String,  _
                        ByVal qStockCode As String,  _
                        ByVal AccSecKey As String,  _
                        ByVal TransactionStartDate As Date,  _
                        ByVal TransactionEndDate As Date,  _
                        ByVal qTrnCode As String,  _
                        ByVal Units As Decimal,  _
                        ByVal TxnAmount As Decimal,  _
                        ByVal Losses As Decimal,  _
                        ByVal PaymentType As String,  _
                        ByVal PaymentRegion As String,  _
                        ByVal qProductGroup As String,  _
                        ByVal qBreachCode As String,  _
                        ByVal BreachFlag As Boolean,  _
                        ByVal BreachScorePerTran As Integer,  _
                        ByVal BreachScoreOfAccount As Integer,  _
                        ByVal BreachSerialCode As String,  _
                        ByVal BreachMonth As Integer,  _
                        ByVal BreachYear As Integer,  _
                        ByVal AlertDate As Date,  _
                        ByVal ArchiveFlag As Boolean,  _
                        ByVal ArchiveDate As Date,  _
                        ByVal BaseRuleCode As String,  _
                        ByVal ClientName As String) As AML_BreachWorkRow
                ' NewRow goes through NewRowFromBuilder and returns a detached typed row; it is
                ' not yet in Rows, so if a later step throws, the table is left unchanged.
                Dim rowAML_BreachWorkRow As AML_BreachWorkRow = CType(Me.NewRow,AML_BreachWorkRow)
                ' Each array slot maps to the column with the same index: slot 0 goes to qBreachID
                ' and slot 27 to ClientName. Reordering the parameters or the Columns.Add calls
                ' shifts values into the wrong columns, or fails conversion when, for example, a
                ' Date lands in Units.
                Dim columnValuesArray() As Object = New Object() {qBreachID, qEventTrxID, TransactionDate, qFundCode, CustomerID, qStockCode, AccSecKey, TransactionStartDate, TransactionEndDate, qTrnCode, Units, TxnAmount, Losses, PaymentType, PaymentRegion, qProductGroup, qBreachCode, BreachFlag, BreachScorePerTran, BreachScoreOfAccount, BreachSerialCode, BreachMonth, BreachYear, AlertDate, ArchiveFlag, ArchiveDate, BaseRuleCode, ClientName}
                ' Assigning ItemArray converts and checks each value against its column, so a
                ' three-character qTrnCode against its limit of 2 raises ArgumentException here,
                ' before anything is added.
                rowAML_BreachWorkRow.ItemArray = columnValuesArray
                ' Add enforces the primary key, so a second row with an existing qBreachID raises
                ' ConstraintException and is not added while constraints are enforced.
                Me.Rows.Add(rowAML_BreachWorkRow)
                Return rowAML_BreachWorkRow
            End Function
            
            ''' <summary>
            ''' Rows.Find works only because Constraint1 makes qBreachID the primary key. It returns
            ''' Nothing when no row matches, and string matching follows the table's CaseSensitive
            ''' setting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqBreachID(ByVal qBreachID As String) As AML_BreachWorkRow
                Return CType(Me.Rows.Find(New Object() {qBreachID}),AML_BreachWorkRow)
            End Function
            
            ''' <summary>
            ''' Copies the table structure, including columns and constraints, without its rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone obtains the new instance from CreateInstance below, which is why
                ' this cast to the typed table succeeds.
                Dim cln As AML_BreachWorkDataTable = CType(MyBase.Clone,AML_BreachWorkDataTable)
                ' Rebinds the clone's column fields by name, so that ArchiveFlagColumn and the
                ' other properties on the clone return columns from the clone's own Columns
                ' collection.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create this typed table rather than a plain
            ''' DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New AML_BreachWorkDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by its string name. A name missing from Columns yields Nothing
            ''' for that field, so any column renamed in InitClass must be renamed here as well.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup assigns one field; the order of these lines does not matter, unlike
                ' the order of the Columns.Add calls in InitClass.
                Me.columnqBreachID = MyBase.Columns("qBreachID")
                Me.columnqEventTrxID = MyBase.Columns("qEventTrxID")
                Me.columnTransactionDate = MyBase.Columns("TransactionDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnCustomerID = MyBase.Columns("CustomerID")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnAccSecKey = MyBase.Columns("AccSecKey")
                Me.columnTransactionStartDate = MyBase.Columns("TransactionStartDate")
                Me.columnTransactionEndDate = MyBase.Columns("TransactionEndDate")
                Me.columnqTrnCode = MyBase.Columns("qTrnCode")
                Me.columnUnits = MyBase.Columns("Units")
                Me.columnTxnAmount = MyBase.Columns("TxnAmount")
                Me.columnLosses = MyBase.Columns("Losses")
                Me.columnPaymentType = MyBase.Columns("PaymentType")
                Me.columnPaymentRegion = MyBase.Columns("PaymentRegion")
                Me.columnqProductGroup = MyBase.Columns("qProductGroup")
                Me.columnqBreachCode = MyBase.Columns("qBreachCode")
                Me.columnBreachFlag = MyBase.Columns("BreachFlag")
                Me.columnBreachScorePerTran = MyBase.Columns("BreachScorePerTran")
                Me.columnBreachScoreOfAccount = MyBase.Columns("BreachScoreOfAccount")
                Me.columnBreachSerialCode = MyBase.Columns("BreachSerialCode")
                Me.columnBreachMonth = MyBase.Columns("BreachMonth")
                Me.columnBreachYear = MyBase.Columns("BreachYear")
                Me.columnAlertDate = MyBase.Columns("AlertDate")
                Me.columnArchiveFlag = MyBase.Columns("ArchiveFlag")
                Me.columnArchiveDate = MyBase.Columns("ArchiveDate")
                Me.columnBaseRuleCode = MyBase.Columns("BaseRuleCode")
                Me.columnClientName = MyBase.Columns("ClientName")
            End Sub
            
            ''' <summary>
            ''' Defines the schema. The order of the Columns.Add calls fixes the column indexes that
            ''' the 28-argument AddAML_BreachWorkRow depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes each column serialize as a child element in XML rather
                ' than as an attribute.
                Me.columnqBreachID = New DataColumn("qBreachID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachID)
                Me.columnqEventTrxID = New DataColumn("qEventTrxID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventTrxID)
                Me.columnTransactionDate = New DataColumn("TransactionDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionDate)
                Me.columnqFundCode = New DataColumn("qFundCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnCustomerID = New DataColumn("CustomerID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCustomerID)
                Me.columnqStockCode = New DataColumn("qStockCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnAccSecKey = New DataColumn("AccSecKey", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccSecKey)
                Me.columnTransactionStartDate = New DataColumn("TransactionStartDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionStartDate)
                Me.columnTransactionEndDate = New DataColumn("TransactionEndDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTransactionEndDate)
                Me.columnqTrnCode = New DataColumn("qTrnCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTrnCode)
                Me.columnUnits = New DataColumn("Units", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUnits)
                Me.columnTxnAmount = New DataColumn("TxnAmount", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTxnAmount)
                Me.columnLosses = New DataColumn("Losses", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLosses)
                Me.columnPaymentType = New DataColumn("PaymentType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentType)
                Me.columnPaymentRegion = New DataColumn("PaymentRegion", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPaymentRegion)
                Me.columnqProductGroup = New DataColumn("qProductGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductGroup)
                Me.columnqBreachCode = New DataColumn("qBreachCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachCode)
                Me.columnBreachFlag = New DataColumn("BreachFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachFlag)
                Me.columnBreachScorePerTran = New DataColumn("BreachScorePerTran", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachScorePerTran)
                Me.columnBreachScoreOfAccount = New DataColumn("BreachScoreOfAccount", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachScoreOfAccount)
                Me.columnBreachSerialCode = New DataColumn("BreachSerialCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachSerialCode)
                Me.columnBreachMonth = New DataColumn("BreachMonth", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachMonth)
                Me.columnBreachYear = New DataColumn("BreachYear", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBreachYear)
                Me.columnAlertDate = New DataColumn("AlertDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAlertDate)
                Me.columnArchiveFlag = New DataColumn("ArchiveFlag", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArchiveFlag)
                Me.columnArchiveDate = New DataColumn("ArchiveDate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnArchiveDate)
                Me.columnBaseRuleCode = New DataColumn("BaseRuleCode", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBaseRuleCode)
                Me.columnClientName = New DataColumn("ClientName", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientName)
                ' Passing True makes Constraint1 the table's primary key on qBreachID.
                ' FindByqBreachID needs it, because Find on a table with no primary key raises
                ' MissingPrimaryKeyException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqBreachID}, true))
                Me.columnqBreachID.AllowDBNull = false
                Me.columnqBreachID.Unique = true
                ' MaxLength applies to string values. A longer value raises an exception when it
                ' is assigned rather than being truncated, so a 51-character qBreachID is refused.
                Me.columnqBreachID.MaxLength = 50
                Me.columnqEventTrxID.AllowDBNull = false
                Me.columnqEventTrxID.MaxLength = 19
                ' Date and numeric columns get no length limit, only the rule that they cannot be
                ' DBNull.
                Me.columnTransactionDate.AllowDBNull = false
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnCustomerID.AllowDBNull = false
                Me.columnCustomerID.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnAccSecKey.AllowDBNull = false
                Me.columnAccSecKey.MaxLength = 100
                Me.columnTransactionStartDate.AllowDBNull = false
                Me.columnTransactionEndDate.AllowDBNull = false
                Me.columnqTrnCode.AllowDBNull = false
                ' qTrnCode, like PaymentRegion further down, accepts at most 2 characters.
                Me.columnqTrnCode.MaxLength = 2
                ' Units, TxnAmount and Losses have no range checks, so negative or zero amounts
                ' are stored as given.
                Me.columnUnits.AllowDBNull = false
                Me.columnTxnAmount.AllowDBNull = false
                Me.columnLosses.AllowDBNull = false
                Me.columnPaymentType.AllowDBNull = false
                Me.columnPaymentType.MaxLength = 5
                Me.columnPaymentRegion.AllowDBNull = false
                Me.columnPaymentRegion.MaxLength = 2
                Me.columnqProductGroup.AllowDBNull = false
                Me.columnqProductGroup.MaxLength = 50
                Me.columnqBreachCode.AllowDBNull = false
                Me.columnqBreachCode.MaxLength = 50
                Me.columnBreachFlag.AllowDBNull = false
                ' The integer columns are only required. Nothing here checks ranges, so a
                ' BreachMonth of 13 or a negative score is accepted by the table.
                Me.columnBreachScorePerTran.AllowDBNull = false
                Me.columnBreachScoreOfAccount.AllowDBNull = false
                Me.columnBreachSerialCode.AllowDBNull = false
                Me.columnBreachSerialCode.MaxLength = 20
                Me.columnBreachMonth.AllowDBNull = false
                Me.columnBreachYear.AllowDBNull = false
                Me.columnAlertDate.AllowDBNull = false
                Me.columnArchiveFlag.AllowDBNull = false
                ' ArchiveDate must hold a date even on rows whose ArchiveFlag is False.
                Me.columnArchiveDate.AllowDBNull = false
                Me.columnBaseRuleCode.AllowDBNull = false
                Me.columnBaseRuleCode.MaxLength = 50
                Me.columnClientName.AllowDBNull = false
                Me.columnClientName.MaxLength = 100
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with every column unset. Set all 28 required columns before
            ''' passing it to AddAML_BreachWorkRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewAML_BreachWorkRow() As AML_BreachWorkRow
                Return CType(Me.NewRow,AML_BreachWorkRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this internally, which is what makes every row of this table an
                ' AML_BreachWorkRow.
                Return New AML_BreachWorkRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it builds typed row arrays.
                Return GetType(AML_BreachWorkRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so plain RowChanged handlers see the change before the
                ' typed handlers do.
                MyBase.OnRowChanged(e)
                ' Checking the hidden event field skips building the event object when no typed
                ' handler is attached.
                If (Not (Me.AML_BreachWorkRowChangedEvent) Is Nothing) Then
                    RaiseEvent AML_BreachWorkRowChanged(Me, New AML_BreachWorkRowChangeEvent(CType(e.Row,AML_BreachWorkRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' The typed Changing event fires after the base one. A handler that throws here
                ' aborts the pending change to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.AML_BreachWorkRowChangingEvent) Is Nothing) Then
                    RaiseEvent AML_BreachWorkRowChanging(Me, New AML_BreachWorkRowChangeEvent(CType(e.Row,AML_BreachWorkRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By this point the row is Deleted, so handlers must read its values through
                ' DataRowVersion.Original. Reading the current values raises
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.AML_BreachWorkRowDeletedEvent) Is Nothing) Then
                    RaiseEvent AML_BreachWorkRowDeleted(Me, New AML_BreachWorkRowChangeEvent(CType(e.Row,AML_BreachWorkRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the delete takes effect, while the row's current values can still
                ' be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.AML_BreachWorkRowDeletingEvent) Is Nothing) Then
                    RaiseEvent AML_BreachWorkRowDeleting(Me, New AML_BreachWorkRowChangeEvent(CType(e.Row,AML_BreachWorkRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveAML_BreachWorkRow(ByVal row As AML_BreachWorkRow)
                ' Rows.Remove drops the row from the collection at once, instead of marking it
                ' Deleted as Delete does, so a later adapter update will not issue a delete for
                ' it.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds a complex type describing this table for XML schema consumers. It also makes
            ''' sure xs holds the dataset schema, adding it only when no equal copy is found under
            ''' the same target namespace.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway dataset instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                ' The first wildcard admits any number of elements from the XML Schema namespace.
                ' Decimal.MaxValue stands for unbounded, and Lax validates an element only when a
                ' declaration for it is known.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one diffgram element. MaxOccurs is left at
                ' its default of 1.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed-value attributes tie the type to the dataset namespace and to this
                ' table's type name.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "AML_BreachWorkDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already has schemas under the dataset's
                ' target namespace; otherwise execution goes straight to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and each candidate in the
                        ' set is serialized into s2 so the two can be compared byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Emptying s2 before each write keeps bytes from a previous, longer
                            ' candidate from trailing into this comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so the byte scan is
                            ' skipped. For example, 4,000 bytes against 4,012 moves straight on to
                            ' the next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' With both positions reset, each pass reads one byte from each
                                ' stream, and the loop stops at the end of s1 or at the first pair
                                ' that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the set is treated as already
                                ' holding this schema, and type is returned without adding
                                ' anything.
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
                ' Reached when the namespace is absent from xs or no candidate matched. The
                ' dataset schema is added, and then the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
