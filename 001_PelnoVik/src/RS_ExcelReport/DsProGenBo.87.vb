' Defines strongly typed tables nested in the DsProGenBo DataSet. One table holds account listing
' rows with fund, stock, units, cost, value, close date and contact fields, and another holds
' client listing columns such as fund, stock, agent, totals and price. InitClass builds the
' columns in a fixed order, and InitVars re-reads cached column references after deserialization
' or cloning. Typed add, new and remove wrappers pass through to the base Rows collection, and row
' events from the base table are raised again as typed events. GetTypedTableSchema gives XML
' serialization its schema and adds the dataset schema to a schema set only when no byte-identical
' copy is already there.
Namespace RS_ExcelReport
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet

    Partial Public Class sp_AccountViewListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_AccountViewListingRow)

        ''' <summary>
        ''' Rebuilds the table from serialized data. The base constructor restores the columns and
        ''' rows, and InitVars must then run so the cached column fields point at those restored
        ''' columns; without it, every column property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each column property returns a cached field that InitClass or InitVars sets, with no
        ''' lookup by name. If neither has run, the property returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AgentCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgentCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property qStockCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqStockCode
            End Get
        End Property

        ''' <summary>
        ''' Units, Cost and Value are the Decimal columns. InitClass gives them no MaxLength because
        ''' that limit applies only to string columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property UnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnits
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValue
            End Get
        End Property

        ''' <summary>
        ''' CloseDate is the only Date column. Addsp_AccountViewListingRow takes it as a
        ''' non-nullable Date, so that overload cannot store a null close date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property CloseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FundNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PrincipalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property PrincipalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalType
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property FirstnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property SurnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OthernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOthername
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property MailingAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMailingAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property OriCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public ReadOnly Property AccountCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccountCAT
            End Get
        End Property

        ''' <summary>
        ''' Matches Rows.Count, which also counts rows marked deleted that are still in the
        ''' collection before AcceptChanges. It is hidden from designers by Browsable(False).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row to the typed row. This cast works because NewRowFromBuilder always
        ''' creates sp_AccountViewListingRow instances. An index outside 0 to Count minus 1 throws
        ''' from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sp_AccountViewListingRow
            Get
                Return CType(Me.Rows(index), sp_AccountViewListingRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events below are raised only from the On* overrides later in this class,
        ''' after the base DataTable has handled the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event sp_AccountViewListingRowChanging As sp_AccountViewListingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event sp_AccountViewListingRowChanged As sp_AccountViewListingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event sp_AccountViewListingRowDeleting As sp_AccountViewListingRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Event sp_AccountViewListingRowDeleted As sp_AccountViewListingRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that already exists. It should come from Newsp_AccountViewListingRow, because
        ''' Rows.Add rejects a row that belongs to another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub Addsp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The argument order must match the column order in
        ''' InitClass, because the values are assigned positionally through ItemArray. For example,
        ''' Units is the fourth value and lands in the fourth column added. Assigning ItemArray
        ''' applies the column types and MaxLength limits, so a FundName longer than 350 characters
        ''' is rejected before the row is added. The added row is returned so the caller can keep a
        ''' typed reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Function Addsp_AccountViewListingRow(ByVal qFundCode As String, ByVal AgentCode As String, ByVal qStockCode As String, ByVal Units As Decimal, ByVal Cost As Decimal, ByVal Value As Decimal, ByVal CloseDate As Date, ByVal FundName As String, ByVal Principal As String, ByVal PrincipalType As String, ByVal Firstname As String, ByVal Surname As String, ByVal Othername As String, ByVal Tel As String, ByVal Email As String, ByVal MailingAddress As String, ByVal OriCode As String, ByVal AccountCAT As String) As sp_AccountViewListingRow
            Dim rowsp_AccountViewListingRow As sp_AccountViewListingRow = CType(Me.NewRow, sp_AccountViewListingRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, AgentCode, qStockCode, Units, Cost, Value, CloseDate, FundName, Principal, PrincipalType, Firstname, Surname, Othername, Tel, Email, MailingAddress, OriCode, AccountCAT}
            rowsp_AccountViewListingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsp_AccountViewListingRow)
            Return rowsp_AccountViewListingRow
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance made by CreateInstance, but it does
        ''' not copy rows. InitVars must then run so the clone's cached column fields point at the
        ''' clone's own columns and not at this table's columns or Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sp_AccountViewListingDataTable = CType(MyBase.Clone, sp_AccountViewListingDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone and Copy produce this typed table instead of a plain
        ''' DataTable, so the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sp_AccountViewListingDataTable()
        End Function

        ''' <summary>
        ''' Looks up each existing column by name. It is used after deserialization and cloning,
        ''' when the columns already exist and only the cached fields need setting. A name lookup
        ''' that finds nothing returns Nothing without an error, so these strings must match the
        ''' names used in InitClass exactly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnAgentCode = MyBase.Columns("AgentCode")
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnUnits = MyBase.Columns("Units")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnCloseDate = MyBase.Columns("CloseDate")
            Me.columnFundName = MyBase.Columns("FundName")
            Me.columnPrincipal = MyBase.Columns("Principal")
            Me.columnPrincipalType = MyBase.Columns("PrincipalType")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnSurname = MyBase.Columns("Surname")
            Me.columnOthername = MyBase.Columns("Othername")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnMailingAddress = MyBase.Columns("MailingAddress")
            Me.columnOriCode = MyBase.Columns("OriCode")
            Me.columnAccountCAT = MyBase.Columns("AccountCAT")
        End Sub

        ''' <summary>
        ''' Creates the 18 columns in a fixed order, and that order is the positional layout that
        ''' ItemArray uses in Addsp_AccountViewListingRow. Every column uses MappingType.Element, so
        ''' in XML each value is written as a child element of the row and not as an attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnAgentCode = New Global.System.Data.DataColumn("AgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgentCode)
            Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnUnits = New Global.System.Data.DataColumn("Units", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnits)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnCloseDate = New Global.System.Data.DataColumn("CloseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseDate)
            Me.columnFundName = New Global.System.Data.DataColumn("FundName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundName)
            Me.columnPrincipal = New Global.System.Data.DataColumn("Principal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipal)
            Me.columnPrincipalType = New Global.System.Data.DataColumn("PrincipalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalType)
            Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnSurname = New Global.System.Data.DataColumn("Surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSurname)
            Me.columnOthername = New Global.System.Data.DataColumn("Othername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthername)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnMailingAddress = New Global.System.Data.DataColumn("MailingAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailingAddress)
            Me.columnOriCode = New Global.System.Data.DataColumn("OriCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriCode)
            Me.columnAccountCAT = New Global.System.Data.DataColumn("AccountCAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountCAT)
            ' MaxLength is set only on the 14 string columns. Assigning a longer value to one of
            ' them raises an error. For example, AccountCAT allows at most 8 characters, so a
            ' 9-character category is refused.
            Me.columnqFundCode.MaxLength = 15
            Me.columnAgentCode.MaxLength = 15
            Me.columnqStockCode.MaxLength = 50
            Me.columnFundName.MaxLength = 350
            Me.columnPrincipal.MaxLength = 15
            Me.columnPrincipalType.MaxLength = 35
            Me.columnFirstname.MaxLength = 350
            Me.columnSurname.MaxLength = 50
            Me.columnOthername.MaxLength = 50
            Me.columnTel.MaxLength = 15
            Me.columnEmail.MaxLength = 128
            Me.columnMailingAddress.MaxLength = 150
            Me.columnOriCode.MaxLength = 20
            Me.columnAccountCAT.MaxLength = 8
        End Sub

        ''' <summary>
        ''' Returns a new detached row that has this table's schema. It is not in the table until it
        ''' is passed to Addsp_AccountViewListingRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Newsp_AccountViewListingRow() As sp_AccountViewListingRow
            Return CType(Me.NewRow, sp_AccountViewListingRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this override, so every row the table creates is the typed row
        ''' class that Item, NewRow and the event casts expect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sp_AccountViewListingRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it creates row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sp_AccountViewListingRow)
        End Function

        ''' <summary>
        ''' The base handler runs first. The check on the backing event field skips building the
        ''' typed event arguments when no handler is attached. The row is cast to the typed class,
        ''' and e.Action passes on what kind of change occurred.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sp_AccountViewListingRowChangedEvent) Is Nothing) Then
                RaiseEvent sp_AccountViewListingRowChanged(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row, sp_AccountViewListingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Runs before a change is committed, so a handler of the typed Changing event sees the row
        ''' while the action given by e.Action is still pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sp_AccountViewListingRowChangingEvent) Is Nothing) Then
                RaiseEvent sp_AccountViewListingRowChanging(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row, sp_AccountViewListingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is marked deleted. Reading field values through the typed row at this
        ''' point can fail because the row's current version no longer exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sp_AccountViewListingRowDeletedEvent) Is Nothing) Then
                RaiseEvent sp_AccountViewListingRowDeleted(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row, sp_AccountViewListingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised while a row is being deleted, before it is marked deleted, so handlers can still
        ''' read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sp_AccountViewListingRowDeletingEvent) Is Nothing) Then
                RaiseEvent sp_AccountViewListingRowDeleting(Me, New sp_AccountViewListingRowChangeEvent(CType(e.Row, sp_AccountViewListingRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Unlike calling Delete on the
        ''' row, it leaves no Deleted row state behind for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Removesp_AccountViewListingRow(ByVal row As sp_AccountViewListingRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes this table to XML serialization as a sequence of an inline schema followed by
        ''' a diffgram. Two fixed attributes name the dataset namespace and the table class. As a
        ''' side effect, it adds the dataset's own schema to the given set when no identical one is
        ''' present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' Allows zero or more elements from the XML Schema namespace, processed laxly, so an
            ' inline schema can come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Requires the diffgram element that carries the row data. Since MaxOccurs is left at
            ' its default of 1, exactly one is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute values let the reader of the serialized form identify which
            ' dataset namespace and which table class the content belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sp_AccountViewListingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the schema of a new, empty DsProGenBo so it can be compared with any schemas
            ' already registered under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already has schemas for this target namespace are they compared
            ' byte by byte, so that an identical dataset schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate is written into
                    ' s2, which is reused and cleared with SetLength(0) before every write so that
                    ' no earlier bytes remain.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap way to reject a candidate. Only
                        ' serializations of equal length go on to the byte-by-byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams together until the first differing byte or the
                            ' end of s1. For example, if two 100-byte streams first differ at
                            ' index 40, s1 stops at position 41, and the check below fails.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' s1 reaching its end means that every byte matched, so the registered
                            ' schema is identical to this one.
                            If (s1.Position = s1.Length) Then
                                ' Returns without adding anything because an identical schema is
                                ' already in the set.
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both memory streams, whether the method returns
                    ' early from inside the loop or an exception occurs.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no schema is registered for the namespace or none of the registered
            ' ones is byte-identical. The dataset schema is then added before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class sp_ClientViewListingDataTable
        Inherits Global.System.Data.TypedTableBase(Of sp_ClientViewListingRow)

        ''' <summary>
        ''' Column fields for the client listing table. Each one stays Nothing until it is assigned
        ''' a column, as happens when InitClass runs from the parameterless constructor.
        ''' </summary>
        Private columnFundCode As Global.System.Data.DataColumn

        Private columnStockCode As Global.System.Data.DataColumn

        Private columnAgentCode As Global.System.Data.DataColumn

        Private columnFundName As Global.System.Data.DataColumn

        Private columnStockName As Global.System.Data.DataColumn

        Private columnAgentName As Global.System.Data.DataColumn

        Private columnTotalUnit As Global.System.Data.DataColumn

        Private columnTotalCost As Global.System.Data.DataColumn

        Private columnTotalValue As Global.System.Data.DataColumn

        Private columnPriceCurr As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before the columns are built. BeginInit and EndInit bracket InitClass
        ''' so that the table's schema is set up as one initialization batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "sp_ClientViewListing"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table, without columns or rows. The
        ''' table must belong to a DataSet because the dataset's settings are read for comparison.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the dataset's
        ''' values, so otherwise they are left to match the containing dataset. Locale is compared
        ''' by its string form. Prefix and MinimumCapacity are always copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

    End Class

End Class
End Namespace
