' Strongly typed row and event-argument classes for a report-wizard dataset, so callers read and
' write columns through properties instead of by column name or index. Each row class keeps a
' reference to its typed DataTable, set when the row is constructed, and routes every property
' through that table's DataColumn objects into the base DataRow indexer. Validation, change
' tracking and column events therefore stay with DataRow. Getters cast the stored object straight
' to the property type with no DBNull check, so any column that may be null must be tested before
' it is read. The event-argument classes pair one row with the DataRowAction applied to it and
' cannot be changed once built.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsClReportWizard
        Inherits DataSet
        
        Partial Public Class paaDORDAVIORptWizardTemplateSaveGetListRow
            Inherits DataRow
            
            ''' <summary>
            ''' The DebuggerNonUserCode attribute on this member, and on each member below, makes
            ''' the debugger step over its body unless the debugging settings include non-user code.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsvaRptTitleNull() As Boolean
                ' Returns True when the title cell holds DBNull. Call it before casting the value
                ' to a typed one, because that cast fails on DBNull.
                Return Me.IsNull(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaRptTitleColumn)
            End Function
            
            ''' <summary>
            ''' Pairs with IsvaRptTitleNull. Together the two methods are the only way this part of
            ''' the row marks or detects a missing title.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetvaRptTitleNull()
                ' Stores Convert.DBNull, the database null marker, through the indexer. If the
                ' column disallows nulls, DataRow throws NoNullAllowedException and the old value
                ' stays in place.
                Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaRptTitleColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsqRptTypeNull() As Boolean
                ' Same check for the report-type column. After SetqRptTypeNull it returns True
                ' until a real value is written or RejectChanges restores the earlier value.
                Return Me.IsNull(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.qRptTypeColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetqRptTypeNull()
                ' Inside BeginEdit this null is only a proposed value. It becomes current at
                ' EndEdit and is discarded by CancelEdit.
                Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.qRptTypeColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsvaDescNull() As Boolean
                ' Checks the description column. A row fresh from NewRow reports True here unless
                ' the column has a non-null default value.
                Return Me.IsNull(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaDescColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetvaDescNull()
                ' Writing the null marks an unchanged row as Modified, so a later update treats
                ' the description as changed even if it was already empty.
                Me(Me.tablepaaDORDAVIORptWizardTemplateSaveGetList.vaDescColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIORptAttributeCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached typed table, assigned once in the constructor. Every property uses its column
            ''' objects rather than looking columns up by name on each access.
            ''' </summary>
            Private tableaaDORDAVIORptAttributeCalsavo As aaDORDAVIORptAttributeCalsavoDataTable
            
            ''' <summary>
            ''' DataRowBuilder instances are produced only by DataTable itself, so rows of this type
            ''' come from the owning table (NewRow, fills, imports) and never from direct
            ''' construction. Friend access also keeps the constructor inside this assembly.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first because it binds the row to its table, and
                ' Me.Table is read on the next line.
                MyBase.New(rb)
                ' CType throws InvalidCastException if the creating table is not an
                ' aaDORDAVIORptAttributeCalsavoDataTable, so this row type and its table type have
                ' to change together.
                Me.tableaaDORDAVIORptAttributeCalsavo = CType(Me.Table,aaDORDAVIORptAttributeCalsavoDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRptAttGrp() As String
                Get
                    ' No null guard. If the cell holds DBNull, the conversion to String throws
                    ' InvalidCastException instead of returning Nothing or an empty string.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeCalsavo.qRptAttGrpColumn),String)
                End Get
                Set
                    ' Assigning through the indexer lets DataRow check the value against the
                    ' column, raise ColumnChanging and ColumnChanged on the table, and move an
                    ' unchanged row to Modified.
                    Me(Me.tableaaDORDAVIORptAttributeCalsavo.qRptAttGrpColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Uses the same unguarded cast as qRptAttGrp, so reading a stock code that was
                    ' filled as DBNull throws.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeCalsavo.qStockCodeColumn),String)
                End Get
                Set
                    ' A string longer than a column MaxLength that has been set is refused with an
                    ' exception, and the cell keeps its previous value.
                    Me(Me.tableaaDORDAVIORptAttributeCalsavo.qStockCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qFundCode() As String
                Get
                    ' The fund code is read from the row's current version. Original values before
                    ' edits need DataRowVersion.Original through the base indexer.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeCalsavo.qFundCodeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptAttributeCalsavo.qFundCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Attribute() As String
                Get
                    ' The attribute text is returned as stored. No trimming or case change happens
                    ' here, so comparisons elsewhere see the raw value.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeCalsavo.AttributeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptAttributeCalsavo.AttributeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Value() As String
                Get
                    ' Reads the value column as a String, even though tmpBloombergDataHstRow holds
                    ' its own Value as a Double.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeCalsavo.ValueColumn),String)
                End Get
                Set
                    ' Inside this Set block, value is the setter's implicit parameter, which
                    ' shadows the Value property. Writing Me.Value here instead would call this
                    ' setter again without end.
                    Me(Me.tableaaDORDAVIORptAttributeCalsavo.ValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' A stored DateTime comes back unchanged, but DBNull throws on the cast. Rows
                    ' whose entry date may be empty need a null test through the base IsNull
                    ' first.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    ' The Date is boxed when passed to the indexer, and DataRow stores it in the
                    ' column's own type.
                    Me(Me.tableaaDORDAVIORptAttributeCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' The KeyInBy column name is shared by several tables in this dataset. Each
                    ' row class still reads its own table's column object, so the properties never
                    ' cross tables.
                    Return CType(Me(Me.tableaaDORDAVIORptAttributeCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptAttributeCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIORptUserRptProcSettingRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table for proc-setting rows. It stays fixed for the row's lifetime because a
            ''' DataRow cannot move to another table.
            ''' </summary>
            Private tableaaDORDAVIORptUserRptProcSetting As aaDORDAVIORptUserRptProcSettingDataTable
            
            ''' <summary>
            ''' As with the other row classes, only the owning table's row builder reaches this
            ''' constructor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast ties this row class to aaDORDAVIORptUserRptProcSettingDataTable. A
                ' mismatch throws InvalidCastException when the row is created, not later on first
                ' use.
                Me.tableaaDORDAVIORptUserRptProcSetting = CType(Me.Table,aaDORDAVIORptUserRptProcSettingDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qProcName() As String
                Get
                    ' Returns the procedure name as stored. DBNull is not mapped to Nothing, so an
                    ' empty cell throws here.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.qProcNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.qProcNameColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Brackets escape the keyword Type so the property can carry the column's name.
            ''' Callers still write row.Type without brackets after the dot.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property [Type]() As String
                Get
                    ' The cast uses Visual Basic runtime conversion because Option Strict is off.
                    ' A non-string value of a convertible type is turned into text instead of
                    ' being rejected at compile time.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.TypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.TypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaExternalLink() As String
                Get
                    ' Read as plain text. Nothing here parses or checks the link's format.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.vaExternalLinkColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.vaExternalLinkColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Param() As String
                Get
                    ' Param and the columns that follow share one pattern: an unguarded cast on
                    ' read and an indexer write that fires column events.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.ParamColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.ParamColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property AutoValue() As String
                Get
                    ' Returns the AutoValue text as stored. Any meaning given to it is decided by
                    ' the code that reads the row.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.AutoValueColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.AutoValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TemplatePath() As String
                Get
                    ' TemplatePath and Template are separate columns. Setting one never updates
                    ' the other.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.TemplatePathColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.TemplatePathColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Template() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.TemplateColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.TemplateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property FileType() As String
                Get
                    ' FileType is plain text here, with no check against a known list of types.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.FileTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.FileTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DefValue() As String
                Get
                    ' DefValue and CaptionValue are held separately, so a caption can differ from
                    ' the value it labels.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.DefValueColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.DefValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CaptionValue() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.CaptionValueColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.CaptionValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property dtCreateOn() As Date
                Get
                    ' Unlike the String columns, the creation timestamp is cast to Date. A DBNull
                    ' cell fails the same way, but a string cell would go through a date
                    ' conversion that depends on culture.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.dtCreateOnColumn),Date)
                End Get
                Set
                    ' Assigning a Date marks the row Modified like any other column. Nothing
                    ' stamps this value automatically when a row is created.
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.dtCreateOnColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property vaCreateBy() As String
                Get
                    ' Creator and modifier are independent columns. Setting ModifiedBy leaves
                    ' vaCreateBy untouched.
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.vaCreateByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.vaCreateByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ModifiedBy() As String
                Get
                    Return CType(Me(Me.tableaaDORDAVIORptUserRptProcSetting.ModifiedByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptUserRptProcSetting.ModifiedByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class RepQueryRow
            Inherits DataRow
            
            ''' <summary>
            ''' Cached RepQueryDataTable reference, set in the constructor below.
            ''' </summary>
            Private tableRepQuery As RepQueryDataTable
            
            ''' <summary>
            ''' Column values can always be reached through the inherited DataRow indexer by name,
            ''' index or DataColumn object.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Fails with InvalidCastException if a table other than a RepQueryDataTable
                ' produces this row.
                Me.tableRepQuery = CType(Me.Table,RepQueryDataTable)
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class aaDORDAVIORptQueryCalsavoRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table for query rows. Its column objects back each property of this class.
            ''' </summary>
            Private tableaaDORDAVIORptQueryCalsavo As aaDORDAVIORptQueryCalsavoDataTable
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' Binding the typed table here means each later property access costs one field
                ' read, not a cast.
                Me.tableaaDORDAVIORptQueryCalsavo = CType(Me.Table,aaDORDAVIORptQueryCalsavoDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qRepID() As String
                Get
                    ' The report identifier is held as text, so identifiers compare as strings:
                    ' "10" sorts before "9".
                    Return CType(Me(Me.tableaaDORDAVIORptQueryCalsavo.qRepIDColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptQueryCalsavo.qRepIDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TableName() As String
                Get
                    ' This is a column value stored in the row. It is unrelated to
                    ' DataTable.TableName of the table holding the row.
                    Return CType(Me(Me.tableaaDORDAVIORptQueryCalsavo.TableNameColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptQueryCalsavo.TableNameColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Query() As String
                Get
                    ' Returns the query text exactly as stored. This class does not run, parse or
                    ' check it.
                    Return CType(Me(Me.tableaaDORDAVIORptQueryCalsavo.QueryColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptQueryCalsavo.QueryColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property sType() As String
                Get
                    ' sType is free text here. No list of allowed values is enforced in this
                    ' class.
                    Return CType(Me(Me.tableaaDORDAVIORptQueryCalsavo.sTypeColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptQueryCalsavo.sTypeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Entry date of the query row. A DBNull cell throws on the Date cast instead
                    ' of yielding Date.MinValue.
                    Return CType(Me(Me.tableaaDORDAVIORptQueryCalsavo.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptQueryCalsavo.KeyInDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    ' Same unguarded String cast as the other KeyInBy properties.
                    Return CType(Me(Me.tableaaDORDAVIORptQueryCalsavo.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tableaaDORDAVIORptQueryCalsavo.KeyInByColumn) = value
                End Set
            End Property
            
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class tmpBloombergDataHstRow
            Inherits DataRow
            
            ''' <summary>
            ''' Typed table for the history rows. It is set once and used by every property below.
            ''' </summary>
            Private tabletmpBloombergDataHst As tmpBloombergDataHstDataTable
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                MyBase.New(rb)
                ' The cast pins this row class to tmpBloombergDataHstDataTable.
                Me.tabletmpBloombergDataHst = CType(Me.Table,tmpBloombergDataHstDataTable)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Category() As String
                Get
                    ' The category text comes back as stored, with no lookup or normalisation.
                    Return CType(Me(Me.tabletmpBloombergDataHst.CategoryColumn),String)
                End Get
                Set
                    Me(Me.tabletmpBloombergDataHst.CategoryColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property HistoryDate() As Date
                Get
                    ' HistoryDate is read as a full Date, so any time part stored with it is kept
                    ' and affects equality tests against date-only values.
                    Return CType(Me(Me.tabletmpBloombergDataHst.HistoryDateColumn),Date)
                End Get
                Set
                    Me(Me.tabletmpBloombergDataHst.HistoryDateColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property qStockCode() As String
                Get
                    ' Same stock-code pattern as in aaDORDAVIORptAttributeCalsavoRow, but read
                    ' from this table's own column object.
                    Return CType(Me(Me.tabletmpBloombergDataHst.qStockCodeColumn),String)
                End Get
                Set
                    Me(Me.tabletmpBloombergDataHst.qStockCodeColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Value() As Double
                Get
                    ' Numeric value, unlike the String Value of the attribute rows. Reading a
                    ' DBNull cell throws InvalidCastException.
                    Return CType(Me(Me.tabletmpBloombergDataHst.ValueColumn),Double)
                End Get
                Set
                    ' The parameter is a Double, so row.Value = 3 arrives as 3.0 before the
                    ' indexer sees it, and reading back gives 3.0. As in the other Value setter,
                    ' value here is the implicit parameter.
                    Me(Me.tabletmpBloombergDataHst.ValueColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInBy() As String
                Get
                    Return CType(Me(Me.tabletmpBloombergDataHst.KeyInByColumn),String)
                End Get
                Set
                    Me(Me.tabletmpBloombergDataHst.KeyInByColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property KeyInDate() As Date
                Get
                    ' Columns follow the table's own order, which puts KeyInDate after KeyInBy,
                    ' unlike the other row classes.
                    Return CType(Me(Me.tabletmpBloombergDataHst.KeyInDateColumn),Date)
                End Get
                Set
                    Me(Me.tabletmpBloombergDataHst.KeyInDateColumn) = value
                End Set
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class _ReportWizardTreeRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Holds a reference to the live row, not a snapshot. Handlers that read it later see
            ''' its values as they are then, not as they were when the event was raised.
            ''' </summary>
            Private eventRow As _ReportWizardTreeRow
            
            ''' <summary>
            ''' One of DataRowAction's flags, such as Add, Change, Delete, Commit or Rollback,
            ''' telling the handler what happened to the row.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As _ReportWizardTreeRow, ByVal action As DataRowAction)
                ' Neither argument is checked, so Row is Nothing if the code raising the event
                ' passes Nothing.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As _ReportWizardTreeRow
                Get
                    ' When Action is Delete and the row has already been deleted, reading its
                    ' current values throws DeletedRowInaccessibleException. Its original values
                    ' remain readable through DataRowVersion.Original.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Read-only, so handlers cannot change the reported action for other handlers
                    ' of the same event.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORptAttributeTypeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row and action for a change to an aaDORDAVIORptAttributeTypeCalsavoRow. Both are set once in
            ''' the constructor and read-only afterwards.
            ''' </summary>
            Private eventRow As aaDORDAVIORptAttributeTypeCalsavoRow
            
            ''' <summary>
            ''' The action matching eventRow. Like the row, it is fixed at construction.
            ''' </summary>
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORptAttributeTypeCalsavoRow, ByVal action As DataRowAction)
                ' Both values are stored without validation. A handler must allow for Row being
                ' Nothing if the code raising the event passes Nothing.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORptAttributeTypeCalsavoRow
                Get
                    ' The same row instance that lives in the table, so changes made through it by
                    ' a handler affect the dataset directly.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Handlers usually branch on this value first. A Commit after AcceptChanges,
                    ' for example, carries a row whose current and original versions are now
                    ' equal.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class paaDORDAVIORptWizardTemplateSaveGetListRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Row of the template-save list, used by the partial row class at the top of this
            ''' file.
            ''' </summary>
            Private eventRow As paaDORDAVIORptWizardTemplateSaveGetListRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As paaDORDAVIORptWizardTemplateSaveGetListRow, ByVal action As DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As paaDORDAVIORptWizardTemplateSaveGetListRow
                Get
                    ' For Action Add, the row is already attached to its table by the time this
                    ' event argument is built.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Rollback here reports that RejectChanges restored the row's earlier values.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORptAttributeCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Attribute row passed to handlers, stored as a reference.
            ''' </summary>
            Private eventRow As aaDORDAVIORptAttributeCalsavoRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORptAttributeCalsavoRow, ByVal action As DataRowAction)
                ' Same pattern as the other event-argument classes: fields are set once in the
                ' constructor and never reassigned.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORptAttributeCalsavoRow
                Get
                    ' Handlers can read typed properties such as Attribute or Value from this row,
                    ' subject to the DBNull casts described on those properties.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' DataRowAction is a flags enum, so test it with equality or a bitwise And,
                    ' not with a greater-than comparison.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORptUserRptProcSettingRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Proc-setting row passed to handlers.
            ''' </summary>
            Private eventRow As aaDORDAVIORptUserRptProcSettingRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORptUserRptProcSettingRow, ByVal action As DataRowAction)
                ' The base EventArgs constructor carries no data. All state lives in the two
                ' fields set after it.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORptUserRptProcSettingRow
                Get
                    ' Reading TemplatePath or other properties from this row during a Change event
                    ' gives the newly written values.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Change means a column value was altered. Column-level detail is not part of
                    ' this argument.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class RepQueryRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' RepQuery row passed to handlers. Its values are reached through the base DataRow
            ''' indexer.
            ''' </summary>
            Private eventRow As RepQueryRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As RepQueryRow, ByVal action As DataRowAction)
                ' Accepts the row and action exactly as given. Nothing is copied or checked here.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As RepQueryRow
                Get
                    ' Returns the stored row reference unchanged.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' Returns the stored action. It is fixed for the lifetime of this argument
                    ' object.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class aaDORDAVIORptQueryCalsavoRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' Query row passed to handlers.
            ''' </summary>
            Private eventRow As aaDORDAVIORptQueryCalsavoRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As aaDORDAVIORptQueryCalsavoRow, ByVal action As DataRowAction)
                ' Stores the row and its action for handlers. Neither can be replaced afterwards.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As aaDORDAVIORptQueryCalsavoRow
                Get
                    ' Handlers reading Query or TableName from this row during a Delete event hit
                    ' the deleted-row rule described for the first event class.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' The action accompanying the query row. Add, Change and Delete are the cases
                    ' handlers most often test.
                    Return Me.eventAction
                End Get
            End Property
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Class tmpBloombergDataHstRowChangeEvent
            Inherits EventArgs
            
            ''' <summary>
            ''' History row passed to handlers, held as a live reference.
            ''' </summary>
            Private eventRow As tmpBloombergDataHstRow
            
            Private eventAction As DataRowAction
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New(ByVal row As tmpBloombergDataHstRow, ByVal action As DataRowAction)
                ' Same two-field pattern as the other event-argument classes: the row first, then
                ' its action.
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Row() As tmpBloombergDataHstRow
                Get
                    ' Handlers can read HistoryDate and Value from this row unless it has already
                    ' been deleted or holds DBNull in those cells.
                    Return Me.eventRow
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Action() As DataRowAction
                Get
                    ' The action that produced this event, fixed at construction. Handlers cannot
                    ' alter it for later listeners.
                    Return Me.eventAction
                End Get
            End Property
        End Class
    End Class
End Namespace
