' Two typed tables nested in dsCALSAVOCommon give named, typed access to DataTable data. The
' company table exposes its columns as cached DataColumn properties. The security holiday table
' adds typed row creation, lookup by stock code and holiday date, removal, and typed change
' events. Cached column fields are set while the table is built and are set again by InitVars
' after the base class restores or copies the schema, as the deserialization constructor and Clone
' do. GetTypedTableSchema supplies the XML schema type for the holiday table and adds the dataset
' schema to the set unless its byte comparison finds it already there.
Option Strict On

Imports System.ServiceModel
Imports System.IO
Imports GZipEncoder
Imports System.Xml.Schema
Imports System.ServiceModel.Description
Imports RiskkCommonLib
Imports System.Runtime.Serialization

Namespace RS_CALSAVOCommon
Partial Public Class dsCALSAVOCommon
    Inherits DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOCompanyCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOCompanyCalsavoRow)
        
        ''' <summary>
        ''' Sets the table name first, then runs InitClass between BeginInit and EndInit, so the
        ''' table is marked as initializing while its schema is built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOCompanyCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
        ''' DataSet's values, so a table that matches its DataSet keeps inheriting from it. The
        ''' source table must belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two culture objects both named
            ' en-US count as the same and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized: MyBase.New restores the table from info first, and
        ''' InitVars runs only afterwards, so anything it reads from Columns already exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns a cached field instead of looking the column up by name in
        ''' Columns. The field is only as current as the last init step that set it, which is why
        ''' the deserialization constructor calls InitVars again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCompanyIDColumn() As DataColumn
            Get
                Return Me.columnqCompanyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyCodeColumn() As DataColumn
            Get
                Return Me.columnCompanyCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyNameColumn() As DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RegisterRefColumn() As DataColumn
            Get
                Return Me.columnRegisterRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BizTypeColumn() As DataColumn
            Get
                Return Me.columnBizType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address1Column() As DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Address2Column() As DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCityIDColumn() As DataColumn
            Get
                Return Me.columnqCityID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PostCodeColumn() As DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qStateIDColumn() As DataColumn
            Get
                Return Me.columnqStateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StateCodeColumn() As DataColumn
            Get
                Return Me.columnStateCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qCountryIDColumn() As DataColumn
            Get
                Return Me.columnqCountryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CountryCodeColumn() As DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TelColumn() As DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FaxColumn() As DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmailColumn() As DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WebsiteColumn() As DataColumn
            Get
                Return Me.columnWebsite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyLogoColumn() As DataColumn
            Get
                Return Me.columnCompanyLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
    End Class
    
    Partial Public Class aaDORDAVIOSecurityHolidayCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOSecurityHolidayCalsavoRow)
        
        ''' <summary>
        ''' Casts the row at the given index. The cast holds because NewRowFromBuilder creates every
        ''' row this table makes. An index outside 0 to Rows.Count - 1 throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSecurityHolidayCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOSecurityHolidayCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised only from the OnRow overrides further down, after
        ''' the base class has handled the same change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityHolidayCalsavoRowChanging As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityHolidayCalsavoRowChanged As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityHolidayCalsavoRowDeleting As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOSecurityHolidayCalsavoRowDeleted As aaDORDAVIOSecurityHolidayCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by this table; a row from another table is refused by Rows.Add. The
        ''' unique key on qStockCode and HolidayDate, the non-null rules and the length limits are
        ''' checked here, so a duplicate or incomplete row throws at this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOSecurityHolidayCalsavoRow(ByVal row As aaDORDAVIOSecurityHolidayCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, so their order must match the column order InitClass
        ''' creates: qStockCode, HolidayDate, KeyInDate, KeyInBy. For example, calling this twice
        ''' with the same stock code and the same HolidayDate value succeeds the first time and
        ''' throws a ConstraintException the second time, because that pair is the primary key. A
        ''' stock code longer than 50 characters is refused by MaxLength when ItemArray is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOSecurityHolidayCalsavoRow(ByVal qStockCode As String, ByVal HolidayDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOSecurityHolidayCalsavoRow
            Dim rowaaDORDAVIOSecurityHolidayCalsavoRow As aaDORDAVIOSecurityHolidayCalsavoRow = CType(Me.NewRow,aaDORDAVIOSecurityHolidayCalsavoRow)
            Dim columnValuesArray() As Object = New Object() {qStockCode, HolidayDate, KeyInDate, KeyInBy}
            rowaaDORDAVIOSecurityHolidayCalsavoRow.ItemArray = columnValuesArray
            ' The row is returned only after the add succeeds, so the caller gets a row that is
            ' already attached to the table.
            Me.Rows.Add(rowaaDORDAVIOSecurityHolidayCalsavoRow)
            Return rowaaDORDAVIOSecurityHolidayCalsavoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key made by the unique constraint in InitClass, so the
        ''' key values go in that order: stock code, then holiday date. It returns Nothing when no
        ''' row matches. Dates must be equal including their time part, so a HolidayDate stored with
        ''' a time of day is not found by the same day at midnight.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqStockCodeHolidayDate(ByVal qStockCode As String, ByVal HolidayDate As Date) As aaDORDAVIOSecurityHolidayCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qStockCode, HolidayDate}),aaDORDAVIOSecurityHolidayCalsavoRow)
        End Function
        
        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance and gives it this table's schema
        ''' without rows. InitVars then points the copy's column fields at the copy's own columns,
        ''' so its typed members do not keep using column objects from another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As aaDORDAVIOSecurityHolidayCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOSecurityHolidayCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class here is what lets the cast in Clone succeed; a plain DataTable
        ''' would make that cast fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New aaDORDAVIOSecurityHolidayCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Looks existing columns up by name instead of creating them. A name that is not in
        ''' Columns leaves the matching field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqStockCode = MyBase.Columns("qStockCode")
            Me.columnHolidayDate = MyBase.Columns("HolidayDate")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Creates the four columns in the order that the value array in
        ''' AddaaDORDAVIOSecurityHolidayCalsavoRow relies on, then adds the rules that every row
        ''' must meet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqStockCode = New DataColumn("qStockCode", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnqStockCode)
            Me.columnHolidayDate = New DataColumn("HolidayDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnHolidayDate)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' Passing true makes this unique constraint the table's primary key, which is what
            ' FindByqStockCodeHolidayDate searches. Each pair of stock code and holiday date may
            ' appear only once.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqStockCode, Me.columnHolidayDate}, true))
            ' All four columns reject DBNull, and the two string columns are capped at 50
            ' characters. These checks run when values are set or rows are added, not when NewRow
            ' is called.
            Me.columnqStockCode.AllowDBNull = false
            Me.columnqStockCode.MaxLength = 50
            Me.columnHolidayDate.AllowDBNull = false
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already has the table's columns. It is not in Rows until it
        ''' is passed to AddaaDORDAVIOSecurityHolidayCalsavoRow, and all four columns must be set
        ''' before that call or the add fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOSecurityHolidayCalsavoRow() As aaDORDAVIOSecurityHolidayCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOSecurityHolidayCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates is built here, so NewRow always returns an
            ' aaDORDAVIOSecurityHolidayCalsavoRow. The casts in Item, AddaaDORDAVIOSecurityHolidayCalsavoRow,
            ' NewaaDORDAVIOSecurityHolidayCalsavoRow and the row events rely on this.
            Return New aaDORDAVIOSecurityHolidayCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base DataTable, and it matches the class that
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOSecurityHolidayCalsavoRow)
        End Function
        
        ''' <summary>
        ''' Each of the four overrides calls the base method first and then wraps the same row and
        ''' action in a typed event. The typed event is raised only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowChanged(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing fires before the new values are committed to the row, and e.Action tells which
        ''' kind of change is under way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowChanging(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row's state has changed, so handlers can no longer read the
        ''' row's current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowDeleted(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting fires before the row's state changes, while its values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOSecurityHolidayCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOSecurityHolidayCalsavoRowDeleting(Me, New aaDORDAVIOSecurityHolidayCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSecurityHolidayCalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of marking it Deleted. No
        ''' pending deletion is left for a later AcceptChanges or data adapter to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOSecurityHolidayCalsavoRow(ByVal row As aaDORDAVIOSecurityHolidayCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type used when this table is written as XML. It is a sequence that
        ''' allows any number of XML Schema elements followed by one required diffgram element, with
        ''' fixed namespace and tableTypeName attributes. The dataset's whole schema is then added
        ''' to xs unless the comparison below finds it already there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOCommon = New dsCALSAVOCommon()
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the schema part hold zero or any
            ' number of elements, and Lax validates them only where a matching definition is
            ' known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 with the default MaxOccurs of 1 makes exactly one diffgram element
            ' required.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes carry fixed values: the dataset's namespace and the typed table's
            ' class name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOSecurityHolidayCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Schemas already in xs under the same target namespace are compared with this one by
            ' writing both to memory streams and checking them byte by byte. A match returns
            ' early, so the schema is not added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written, so one buffer serves
                        ' every schema in the loop while s1 keeps the dataset schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Unequal lengths rule a schema out without reading any bytes. For
                        ' example, with both streams 800 bytes long, the loop reads pairs of bytes
                        ' until they differ. If the bytes read at position 312 differ, s1 is left
                        ' at 313 and the schema is skipped. Only a walk that leaves s1 at 800
                        ' counts as a match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the target namespace, or when none of them
            ' compared equal. The dataset schema is added here, and the same type is returned
            ' either way.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
