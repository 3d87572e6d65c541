' Holds rows of seventeen typed columns (codes, two Decimal amounts, dates, a status and upload
' file details) as a table of the DsProAgyBo data set, keyed by an auto-numbered LodId. The public
' constructor builds the schema through InitClass, while the serialization constructor and Clone
' let the base class supply the columns and then call InitVars to re-bind the cached column fields
' by name. NewRowFromBuilder makes every new row a Lod_TranUploadRow, which keeps the casts in the
' indexer, the Add and Find helpers and the event overrides valid. Each base row event runs first
' and is then re-raised as a typed event with the same row and action.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RS_Lodgement
    
    Partial Public Class DsProAgyBo
        Inherits Global.System.Data.DataSet
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class Lod_TranUploadDataTable
            Inherits Global.System.Data.TypedTableBase(Of Lod_TranUploadRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn whose name it mirrors. InitClass creates and
            ''' fills these fields, InitVars re-reads them from Columns, and the Column properties
            ''' below return them, so they are Nothing until one of those two methods has run.
            ''' </summary>
            Private columnLodId As Global.System.Data.DataColumn
            
            Private columnqStockCode As Global.System.Data.DataColumn
            
            Private columnAccPolicyNo As Global.System.Data.DataColumn
            
            Private columnCommissionAmount As Global.System.Data.DataColumn
            
            Private columnClientName As Global.System.Data.DataColumn
            
            Private columnqAgentCode As Global.System.Data.DataColumn
            
            Private columnCovenantCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' EffectiveDate and MatchDate are the only columns InitClass leaves nullable. The Add
            ''' overload that takes Date values always fills them, but rows built with
            ''' NewLod_TranUploadRow may keep DBNull there.
            ''' </summary>
            Private columnEffectiveDate As Global.System.Data.DataColumn
            
            Private columnMatchDate As Global.System.Data.DataColumn
            
            Private columnqFundCode As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' InitClass gives Status a MaxLength of 3, so assigning a four-character value such as
            ''' "ABCD" throws instead of truncating.
            ''' </summary>
            Private columnStatus As Global.System.Data.DataColumn
            
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            Private columnUploadFileName As Global.System.Data.DataColumn
            
            Private columnSubProductID As Global.System.Data.DataColumn
            
            Private columnRecordType As Global.System.Data.DataColumn
            
            Private columnContributionAmount As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Lod_TranUpload"
                ' BeginInit and EndInit bracket InitClass, so the table treats the column and
                ' constraint setup as one initialization that finishes only when EndInit runs.
                Me.BeginInit
                ' InitClass both creates the columns and assigns the fields, so a table built by
                ' this constructor needs no separate InitVars call.
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies naming and settings from an existing table but neither adds columns nor
                ' calls InitVars, so the column fields stay Nothing until columns exist and
                ' InitVars runs. The source table must belong to a data set, because its DataSet
                ' properties are read below.
                Me.TableName = table.TableName
                ' A setting is copied only where the source table differs from its data set. Left
                ' unset, CaseSensitive keeps following whichever data set this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names through ToString. Only an overriding
                ' locale is copied, and one matching the data set stays inherited.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' Namespace follows the same copy-only-if-different rule, while Prefix and
                ' MinimumCapacity below are copied unconditionally.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the table from the serialized stream, so this path
                ' skips InitClass and only needs InitVars to bind the fields to the restored
                ' columns by name.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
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
                    ' Counts every row in the collection, including rows marked Deleted but not
                    ' yet accepted, because Rows keeps those until AcceptChanges.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As Lod_TranUploadRow
                Get
                    ' Index is a zero-based position in Rows, and an index outside 0 to Count - 1
                    ' throws. The cast holds because NewRowFromBuilder builds each row as a
                    ' Lod_TranUploadRow.
                    Return CType(Me.Rows(index),Lod_TranUploadRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised by the On overrides further down, each after the
            ''' matching base event, so a handler receives the row already cast.
            ''' </summary>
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
                ' Rows.Add rejects a row that already belongs to a table and checks constraints. A
                ' LodId already present, or a required column still DBNull, makes the add throw
                ' and leaves the table unchanged.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddLod_TranUploadRow(ByVal qStockCode As String, ByVal AccPolicyNo As String, ByVal CommissionAmount As Decimal, ByVal ClientName As String, ByVal qAgentCode As String, ByVal CovenantCode As String, ByVal EffectiveDate As Date, ByVal MatchDate As Date, ByVal qFundCode As String, ByVal Status As String, ByVal KeyInBy As String, ByVal KeyInDate As Date, ByVal UploadFileName As String, ByVal SubProductID As String, ByVal RecordType As String, ByVal ContributionAmount As Decimal) As Lod_TranUploadRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
                Dim rowLod_TranUploadRow As Lod_TranUploadRow = CType(Me.NewRow,Lod_TranUploadRow)
                ' Array positions must follow the column order set up in InitClass: slot 0 is
                ' LodId, slot 3 CommissionAmount and slot 16 ContributionAmount, seventeen slots
                ' in all. Slot 0 is Nothing so LodId comes from its auto-increment setting rather
                ' than from a caller value.
                Dim columnValuesArray() As Object = New Object() {Nothing, qStockCode, AccPolicyNo, CommissionAmount, ClientName, qAgentCode, CovenantCode, EffectiveDate, MatchDate, qFundCode, Status, KeyInBy, KeyInDate, UploadFileName, SubProductID, RecordType, ContributionAmount}
                ' Assigning ItemArray applies each column's type and length checks. A ClientName
                ' over 350 characters or a Status over 3 characters throws here, before the row
                ' reaches the table.
                rowLod_TranUploadRow.ItemArray = columnValuesArray
                ' Adding the row raises RowChanging and RowChanged with action Add, and this is
                ' the step that enforces the LodId uniqueness and the non-null rules.
                Me.Rows.Add(rowLod_TranUploadRow)
                ' Returns the attached row so the caller can read the LodId it received, such as
                ' -1 for the first row added to an empty table.
                Return rowLod_TranUploadRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByLodId(ByVal LodId As Long) As Lod_TranUploadRow
                ' Rows.Find searches the primary key that the UniqueConstraint in InitClass
                ' declares on LodId, and returns Nothing when no row has that id. For example,
                ' FindByLodId(-2) returns the second row created locally.
                Return CType(Me.Rows.Find(New Object() {LodId}),Lod_TranUploadRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone builds the copy through the CreateInstance override, so the result
                ' can be cast to this table type. It copies the schema but no rows.
                Dim cln As Lod_TranUploadDataTable = CType(MyBase.Clone,Lod_TranUploadDataTable)
                ' InitVars re-reads the columns by name from the clone, so the clone's fields
                ' point at its own columns rather than at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs a fresh table of the same kind, such
                ' as in Clone or Copy, so those methods produce the typed table. The parameterless
                ' constructor gives it the full schema.
                Return New Lod_TranUploadDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name in the existing Columns collection without creating
                ' any. A name that is absent leaves its field Nothing, so these strings must stay
                ' identical to the names used in InitClass.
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
                ' Columns are added in the same order that the ItemArray in AddLod_TranUploadRow
                ' assumes. Inserting or reordering a column here shifts every later slot in that
                ' array.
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
                ' The final true marks this constraint as the primary key on LodId. FindByLodId
                ' needs it, because Rows.Find throws instead of searching when the table has no
                ' primary key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLodId}, true))
                Me.columnLodId.AutoIncrement = true
                ' A seed of -1 with a step of -1 numbers new rows -1, -2, -3 and so on. Ids
                ' created in memory therefore stay negative and apart from any zero or positive
                ' ids loaded into the column.
                Me.columnLodId.AutoIncrementSeed = -1
                Me.columnLodId.AutoIncrementStep = -1
                Me.columnLodId.AllowDBNull = false
                ' ReadOnly makes assigning LodId on a row that is already in the table throw. The
                ' value therefore comes from the auto-increment, which the Nothing slot in
                ' AddLod_TranUploadRow leaves in charge.
                Me.columnLodId.ReadOnly = true
                Me.columnLodId.Unique = true
                ' Every column except EffectiveDate and MatchDate is marked AllowDBNull false, so
                ' a row missing any of those other values cannot be added.
                Me.columnqStockCode.AllowDBNull = false
                ' MaxLength caps string length in characters. A longer string throws rather than
                ' being truncated, for example a 51-character qStockCode against the limit of 50.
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
                ' At three characters, Status has the shortest limit in the table, well below the
                ' 15 allowed for qFundCode.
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
                ' The two Decimal amount columns get no length limit, but both refuse DBNull, so
                ' each added row must carry both amounts.
                Me.columnContributionAmount.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewLod_TranUploadRow() As Lod_TranUploadRow
                ' Returns a detached row that is not in Rows until it is passed to
                ' AddLod_TranUploadRow. Its required columns hold DBNull until they are set, so
                ' adding the row unfilled fails.
                Return CType(Me.NewRow,Lod_TranUploadRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this for each new row, which is why the casts to
                ' Lod_TranUploadRow elsewhere in this class succeed.
                Return New Lod_TranUploadRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class the element type of the row collection, which it uses when
                ' it builds arrays of rows, such as the result of Select.
                Return GetType(Lod_TranUploadRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so untyped RowChanged handlers run before the typed
                ' event. Both receive the same row and its DataRowAction.
                MyBase.OnRowChanged(e)
                RaiseEvent Lod_TranUploadRowChanged(Me, New Lod_TranUploadRowChangeEvent(CType(e.Row,Lod_TranUploadRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing fires before the change is committed, so an exception thrown by a typed
                ' handler here stops the pending change.
                MyBase.OnRowChanging(e)
                RaiseEvent Lod_TranUploadRowChanging(Me, New Lod_TranUploadRowChangeEvent(CType(e.Row,Lod_TranUploadRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row is marked Deleted, when its current values can no
                ' longer be read. For a previously accepted row, the Original version still holds
                ' them.
                MyBase.OnRowDeleted(e)
                RaiseEvent Lod_TranUploadRowDeleted(Me, New Lod_TranUploadRowChangeEvent(CType(e.Row,Lod_TranUploadRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row still has its values, so a typed handler can read
                ' them or throw to cancel the delete.
                MyBase.OnRowDeleting(e)
                RaiseEvent Lod_TranUploadRowDeleting(Me, New Lod_TranUploadRowChangeEvent(CType(e.Row,Lod_TranUploadRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveLod_TranUploadRow(ByVal row As Lod_TranUploadRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted. Unlike
                ' calling Delete on the row, it leaves no pending deletion among the table's
                ' changes.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
