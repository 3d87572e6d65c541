' Holds upload records in a typed table nested inside the DsProAgyBo dataset, keyed by an
' auto-numbered Long LodId, with sixteen further columns of codes, amounts, dates and entry
' details. The public constructor builds the schema through InitClass. The copy, deserialization
' and Clone paths skip InitClass and call InitVars, which looks up existing columns by name so the
' column fields point at the table's own column objects. Rows are made through NewRow, which the
' base class routes to NewRowFromBuilder, so every stored row is a Lod_TranUploadRow. The four
' base row notifications are re-raised as typed events carrying that row and its action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_QUAMEFEN
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class Lod_TranUploadDataTable
            Inherits Global.System.Data.TypedTableBase(Of Lod_TranUploadRow)
            
            ''' <summary>
            ''' Key column: Long, required, unique and read-only once a row is added, and filled by
            ''' a descending auto-increment set up in InitClass.
            ''' </summary>
            Private columnLodId As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required string, at most 50 characters; InitClass sets the same limit on qAgentCode
            ''' and KeyInBy.
            ''' </summary>
            Private columnqStockCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required string, at most 100 characters, like CovenantCode and SubProductID.
            ''' </summary>
            Private columnAccPolicyNo As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required Decimal; the typed add overload takes it as a Decimal, so it cannot be left
            ''' empty through that path.
            ''' </summary>
            Private columnCommissionAmount As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required string; at most 350 characters, one of the two widest text columns.
            ''' </summary>
            Private columnClientName As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnCovenantCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Date column that InitClass never marks as required, so it and MatchDate are the only
            ''' columns that can hold DBNull.
            ''' </summary>
            Private columnEffectiveDate As Global.System.Data.DataColumn
            
            Private columnMatchDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required string of at most 3 characters; a longer value is rejected when it is
            ''' assigned.
            ''' </summary>
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required Date, unlike EffectiveDate and MatchDate.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required string; at most 500 characters, the widest text column.
            ''' </summary>
            Private columnUploadFileName As Global.System.Data.DataColumn
            
            Private columnSubProductID As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Required string, at most 200 characters.
            ''' </summary>
            Private columnRecordType As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Last column in InitClass order, so it is the final slot of the value array in
            ''' AddLod_TranUploadRow.
            ''' </summary>
            Private columnContributionAmount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Lod_TranUpload"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value, so a table that inherits them keeps inheriting
                ' them instead of freezing a copy.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared through ToString, which gives the culture name, so two
                ' CultureInfo objects for the same culture count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LodIdColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLodId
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
            Public ReadOnly Property AccPolicyNoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccPolicyNo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CommissionAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCommissionAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnClientName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qAgentCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqAgentCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CovenantCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCovenantCode
                End Get
            End Property
            
            ''' <summary>
            ''' Read this column's AllowDBNull before assuming a row has an effective date; it is
            ''' one of the two nullable date columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            ''' <summary>
            ''' Like EffectiveDate, this column may hold DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MatchDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnMatchDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnStatus
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
                Get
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
            Public ReadOnly Property UploadFileNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUploadFileName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SubProductIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSubProductID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RecordTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnRecordType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ContributionAmountColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnContributionAmount
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As Lod_TranUploadRow
                Get
                    Return CType(Me.Rows(index),Lod_TranUploadRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_TranUploadRowChanging As Lod_TranUploadRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_TranUploadRowChanged As Lod_TranUploadRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_TranUploadRowDeleting As Lod_TranUploadRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event Lod_TranUploadRowDeleted As Lod_TranUploadRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddLod_TranUploadRow(ByVal row As Lod_TranUploadRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLod_TranUploadRow(ByVal qStockCode As String, ByVal AccPolicyNo As String, ByVal CommissionAmount As Decimal, ByVal ClientName As String, ByVal qAgentCode As String, ByVal CovenantCode As String, ByVal EffectiveDate As Date, ByVal MatchDate As Date, ByVal qFundCode As String, ByVal Status As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal UploadFileName As String, ByVal SubProductID As String, ByVal RecordType As String, ByVal ContributionAmount As Decimal) As Lod_TranUploadRow
                Dim rowLod_TranUploadRow As Lod_TranUploadRow = CType(Me.NewRow,Lod_TranUploadRow)
                ' The first slot is Nothing so LodId keeps its auto-increment value; ItemArray
                ' skips Nothing entries. A Nothing string argument is skipped the same way and
                ' leaves its required column empty, so Rows.Add then rejects the row.
                Dim columnValuesArray() As Object = New Object() {Nothing, qStockCode, AccPolicyNo, CommissionAmount, ClientName, qAgentCode, CovenantCode, EffectiveDate, MatchDate, qFundCode, Status, KeyInBy, KeyInDate, UploadFileName, SubProductID, RecordType, ContributionAmount}
                ' Assigning ItemArray checks each value against its column's type and MaxLength;
                ' for example, a four-character Status throws here, before the row is ever added.
                rowLod_TranUploadRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLod_TranUploadRow)
                Return rowLod_TranUploadRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByLodId(ByVal LodId As Long) As Lod_TranUploadRow
                Return CType(Me.Rows.Find(New Object() {LodId}),Lod_TranUploadRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As Lod_TranUploadDataTable = CType(MyBase.Clone,Lod_TranUploadDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh instance, such as in Clone,
                ' so copies keep this typed class instead of a plain DataTable.
                Return New Lod_TranUploadDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnLodId = MyBase.Columns("LodId")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnAccPolicyNo = MyBase.Columns("AccPolicyNo")
                Me.columnCommissionAmount = MyBase.Columns("CommissionAmount")
                Me.columnClientName = MyBase.Columns("ClientName")
                Me.columnqAgentCode = MyBase.Columns("qAgentCode")
                Me.columnCovenantCode = MyBase.Columns("CovenantCode")
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnMatchDate = MyBase.Columns("MatchDate")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnStatus = MyBase.Columns("Status")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnUploadFileName = MyBase.Columns("UploadFileName")
                Me.columnSubProductID = MyBase.Columns("SubProductID")
                Me.columnRecordType = MyBase.Columns("RecordType")
                Me.columnContributionAmount = MyBase.Columns("ContributionAmount")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnLodId = New Global.System.Data.DataColumn("LodId", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLodId)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnAccPolicyNo = New Global.System.Data.DataColumn("AccPolicyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAccPolicyNo)
                Me.columnCommissionAmount = New Global.System.Data.DataColumn("CommissionAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCommissionAmount)
                Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnClientName)
                Me.columnqAgentCode = New Global.System.Data.DataColumn("qAgentCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqAgentCode)
                Me.columnCovenantCode = New Global.System.Data.DataColumn("CovenantCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCovenantCode)
                Me.columnEffectiveDate = New Global.System.Data.DataColumn("EffectiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnMatchDate = New Global.System.Data.DataColumn("MatchDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMatchDate)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStatus)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnUploadFileName = New Global.System.Data.DataColumn("UploadFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUploadFileName)
                Me.columnSubProductID = New Global.System.Data.DataColumn("SubProductID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSubProductID)
                Me.columnRecordType = New Global.System.Data.DataColumn("RecordType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRecordType)
                Me.columnContributionAmount = New Global.System.Data.DataColumn("ContributionAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnContributionAmount)
                ' The final True makes this unique constraint the table's primary key on LodId,
                ' which FindByLodId relies on through Rows.Find.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLodId}, true))
                ' Seed -1 with step -1 numbers rows -1, -2, -3 and so on as the table hands out
                ' ids.
                Me.columnLodId.AutoIncrement = true
                Me.columnLodId.AutoIncrementSeed = -1
                Me.columnLodId.AutoIncrementStep = -1
                Me.columnLodId.AllowDBNull = false
                ' Once a row is in the table, assigning LodId throws; only the auto-increment or
                ' loaded data sets it.
                Me.columnLodId.ReadOnly = true
                Me.columnLodId.Unique = true
                ' Each required column below rejects DBNull when a row is added, and each
                ' MaxLength limits string length on assignment. EffectiveDate and MatchDate get
                ' neither, so they stay nullable.
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnAccPolicyNo.AllowDBNull = false
                Me.columnAccPolicyNo.MaxLength = 100
                Me.columnCommissionAmount.AllowDBNull = false
                Me.columnClientName.AllowDBNull = false
                Me.columnClientName.MaxLength = 350
                Me.columnqAgentCode.AllowDBNull = false
                Me.columnqAgentCode.MaxLength = 50
                Me.columnCovenantCode.AllowDBNull = false
                Me.columnCovenantCode.MaxLength = 100
                Me.columnqFundCode.AllowDBNull = false
                Me.columnqFundCode.MaxLength = 15
                Me.columnStatus.AllowDBNull = false
                ' Status allows only three characters, far fewer than any other text column.
                Me.columnStatus.MaxLength = 3
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnUploadFileName.AllowDBNull = false
                Me.columnUploadFileName.MaxLength = 500
                Me.columnSubProductID.AllowDBNull = false
                Me.columnSubProductID.MaxLength = 100
                Me.columnRecordType.AllowDBNull = false
                Me.columnRecordType.MaxLength = 200
                ' ContributionAmount, like CommissionAmount, is a required Decimal with no length
                ' limit, since MaxLength applies only to string columns.
                Me.columnContributionAmount.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLod_TranUploadRow() As Lod_TranUploadRow
                ' The row returned is detached: it takes this table's schema and defaults but is
                ' not counted or found until AddLod_TranUploadRow or Rows.Add is called with it.
                Return CType(Me.NewRow,Lod_TranUploadRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this. Because it always creates a Lod_TranUploadRow, the
                ' casts in Item, FindByLodId, the add methods and the event overrides hold for
                ' every row.
                Return New Lod_TranUploadRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Gives the base class the row type, matching the instances that NewRowFromBuilder
                ' creates.
                Return GetType(Lod_TranUploadRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so general subscribers are notified before typed
                ' ones. Lod_TranUploadRowChangedEvent is the backing delegate that Visual Basic
                ' creates for the event, so the check skips building an event object when no
                ' handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.Lod_TranUploadRowChangedEvent) Is Nothing) Then
                    RaiseEvent Lod_TranUploadRowChanged(Me, New Lod_TranUploadRowChangeEvent(CType(e.Row,Lod_TranUploadRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged, but it runs before the change is applied; e.Action
                ' tells whether the row is being added, changed, committed or rolled back.
                MyBase.OnRowChanging(e)
                If (Not (Me.Lod_TranUploadRowChangingEvent) Is Nothing) Then
                    RaiseEvent Lod_TranUploadRowChanging(Me, New Lod_TranUploadRowChangeEvent(CType(e.Row,Lod_TranUploadRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is in the Deleted state, so typed handlers must
                ' not read its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.Lod_TranUploadRowDeletedEvent) Is Nothing) Then
                    RaiseEvent Lod_TranUploadRowDeleted(Me, New Lod_TranUploadRowChangeEvent(CType(e.Row,Lod_TranUploadRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs while the row still holds its values, so typed handlers can inspect them
                ' before the delete takes effect.
                MyBase.OnRowDeleting(e)
                If (Not (Me.Lod_TranUploadRowDeletingEvent) Is Nothing) Then
                    RaiseEvent Lod_TranUploadRowDeleting(Me, New Lod_TranUploadRowChangeEvent(CType(e.Row,Lod_TranUploadRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLod_TranUploadRow(ByVal row As Lod_TranUploadRow)
                ' Rows.Remove takes the row out of the table completely, unlike Delete, which only
                ' marks it. A removed row no longer appears as a pending deletion, and the row
                ' must belong to this table.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
