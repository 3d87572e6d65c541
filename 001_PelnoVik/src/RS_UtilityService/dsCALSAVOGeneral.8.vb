' Holds one record per row in a typed DataTable nested in the dsCALSAVOGeneral DataSet, keyed by
' the string in vaRptName. InitClass builds the twenty columns with their null, length and key
' rules, and InitVars points the column fields at a table's existing columns by name, which Clone
' depends on. New rows come from NewRow, which the NewRowFromBuilder override turns into the typed
' row class. They are then filled one column at a time or in one positional call through the
' twenty-argument Add function, and looked up by key with FindByvaRptName. The four row-event
' overrides pass each base notification on as a typed event, and GetTypedTableSchema describes the
' table when it is exported as XML schema.
Imports System
Imports System.Data

Namespace RS_UtilityService
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
        
        ''' <summary>
        ''' Each column property returns a field that InitClass creates and InitVars rebinds. Until
        ''' one of them has run on this instance, the field, and so the property, is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EditorListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditorList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ViewerListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViewerList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDParamListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDParamList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDParamControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDParamControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDParamDefValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDParamDefVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDParamTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDParamTag
            End Get
        End Property
        
        ''' <summary>
        ''' This is a Date column, so InitClass gives it no MaxLength; only the string columns get
        ''' one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtCreateOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtCreateOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtLastModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtLastModified
            End Get
        End Property
        
        ''' <summary>
        ''' This counts every row in Rows, including rows whose state is Deleted until changes are
        ''' accepted. Browsable(false) hides the property from design-time property grids.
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
        ''' Index is a position in Rows, from 0 to Count - 1, and a value outside that range makes
        ''' the indexer throw IndexOutOfRangeException. The cast cannot fail because
        ''' NewRowFromBuilder only creates the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptWizardTemplateSaveRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIORptWizardTemplateSaveRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four typed events is raised from the matching On... override below, after
        ''' the base DataTable has raised its own untyped event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptWizardTemplateSaveRowChanging As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptWizardTemplateSaveRowChanged As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptWizardTemplateSaveRowDeleting As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIORptWizardTemplateSaveRowDeleted As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
            ' The row must come from this table's NewaaDORDAVIORptWizardTemplateSaveRow. A row already
            ' in a table, or built by another table, makes Rows.Add throw ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIORptWizardTemplateSaveRow( _
                    ByVal vaRptName As String,  _
                    ByVal qRptType As String,  _
                    ByVal vaRptTitle As String,  _
                    ByVal nvTableName As String,  _
                    ByVal nvProcedure As String,  _
                    ByVal nvDisplay As String,  _
                    ByVal nvLink As String,  _
                    ByVal nvParam As String,  _
                    ByVal nvOperator As String,  _
                    ByVal nvVal As String,  _
                    ByVal File As String,  _
                    ByVal EditorList As String,  _
                    ByVal ViewerList As String,  _
                    ByVal UDParamList As String,  _
                    ByVal UDParamControl As String,  _
                    ByVal UDParamDefVal As String,  _
                    ByVal UDParamTag As String,  _
                    ByVal dtCreateOn As Date,  _
                    ByVal CreateBy As String,  _
                    ByVal dtLastModified As Date) As aaDORDAVIORptWizardTemplateSaveRow
            ' NewRow gives a detached row whose columns are at their defaults. None of these
            ' columns sets a default value, so each one starts as DBNull.
            Dim rowaaDORDAVIORptWizardTemplateSaveRow As aaDORDAVIORptWizardTemplateSaveRow = CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
            ' The values must follow the column order set in InitClass, twenty in all; putting
            ' them in another order stores them in the wrong columns or fails the type check on
            ' the two Date columns. For example, File goes to position 10 and dtCreateOn to
            ' position 17.
            Dim columnValuesArray() As Object = New Object() {vaRptName, qRptType, vaRptTitle, nvTableName, nvProcedure, nvDisplay, nvLink, nvParam, nvOperator, nvVal, File, EditorList, ViewerList, UDParamList, UDParamControl, UDParamDefVal, UDParamTag, dtCreateOn, CreateBy, dtLastModified}
            ' Assigning ItemArray checks each value against its column. A string longer than
            ' MaxLength is rejected, so a 16-character CreateBy fails because that column allows
            ' 15.
            rowaaDORDAVIORptWizardTemplateSaveRow.ItemArray = columnValuesArray
            ' Adding attaches the row in the Added state and checks AllowDBNull and the key. A
            ' vaRptName that is already in the table throws ConstraintException, and a Nothing
            ' argument for any column except File leaves DBNull there and fails the null check.
            Me.Rows.Add(rowaaDORDAVIORptWizardTemplateSaveRow)
            ' The returned row is the one now stored in the table, so edits to it show up in the
            ' table at once.
            Return rowaaDORDAVIORptWizardTemplateSaveRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByvaRptName(ByVal vaRptName As String) As aaDORDAVIORptWizardTemplateSaveRow
            ' Rows.Find searches the primary key that InitClass sets from the constraint on
            ' vaRptName. It returns Nothing when no row matches, and string matching follows the
            ' table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {vaRptName}),aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the rows, and it builds the new table
            ' through CreateInstance so the result can be cast to this typed table.
            Dim cln As aaDORDAVIORptWizardTemplateSaveDataTable = CType(MyBase.Clone,aaDORDAVIORptWizardTemplateSaveDataTable)
            ' Without this step the clone's column fields would not point at the clone's own
            ' DataColumn objects, and its typed properties would be wrong.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base DataTable calls this when it needs a new instance, for example in Clone, so
            ' copies keep the typed class.
            Return New aaDORDAVIORptWizardTemplateSaveDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name in the existing Columns collection, and a name that is
            ' not present leaves that field as Nothing. The names here must match the ones
            ' InitClass uses.
            Me.columnvaRptName = MyBase.Columns("vaRptName")
            Me.columnqRptType = MyBase.Columns("qRptType")
            Me.columnvaRptTitle = MyBase.Columns("vaRptTitle")
            Me.columnnvTableName = MyBase.Columns("nvTableName")
            Me.columnnvProcedure = MyBase.Columns("nvProcedure")
            Me.columnnvDisplay = MyBase.Columns("nvDisplay")
            Me.columnnvLink = MyBase.Columns("nvLink")
            Me.columnnvParam = MyBase.Columns("nvParam")
            Me.columnnvOperator = MyBase.Columns("nvOperator")
            Me.columnnvVal = MyBase.Columns("nvVal")
            ' File is the only column that InitClass does not mark AllowDBNull = false, so it is
            ' the one column that may hold DBNull.
            Me.columnFile = MyBase.Columns("File")
            Me.columnEditorList = MyBase.Columns("EditorList")
            Me.columnViewerList = MyBase.Columns("ViewerList")
            Me.columnUDParamList = MyBase.Columns("UDParamList")
            Me.columnUDParamControl = MyBase.Columns("UDParamControl")
            Me.columnUDParamDefVal = MyBase.Columns("UDParamDefVal")
            Me.columnUDParamTag = MyBase.Columns("UDParamTag")
            Me.columndtCreateOn = MyBase.Columns("dtCreateOn")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columndtLastModified = MyBase.Columns("dtLastModified")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Add calls fixes the column positions used by ItemArray in
            ' AddaaDORDAVIORptWizardTemplateSaveRow.
            Me.columnvaRptName = New Global.System.Data.DataColumn("vaRptName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaRptName)
            Me.columnqRptType = New Global.System.Data.DataColumn("qRptType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptType)
            Me.columnvaRptTitle = New Global.System.Data.DataColumn("vaRptTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvaRptTitle)
            Me.columnnvTableName = New Global.System.Data.DataColumn("nvTableName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvTableName)
            Me.columnnvProcedure = New Global.System.Data.DataColumn("nvProcedure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvProcedure)
            Me.columnnvDisplay = New Global.System.Data.DataColumn("nvDisplay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvDisplay)
            Me.columnnvLink = New Global.System.Data.DataColumn("nvLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvLink)
            Me.columnnvParam = New Global.System.Data.DataColumn("nvParam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvParam)
            Me.columnnvOperator = New Global.System.Data.DataColumn("nvOperator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvOperator)
            Me.columnnvVal = New Global.System.Data.DataColumn("nvVal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnvVal)
            Me.columnFile = New Global.System.Data.DataColumn("File", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFile)
            Me.columnEditorList = New Global.System.Data.DataColumn("EditorList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditorList)
            Me.columnViewerList = New Global.System.Data.DataColumn("ViewerList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViewerList)
            Me.columnUDParamList = New Global.System.Data.DataColumn("UDParamList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDParamList)
            Me.columnUDParamControl = New Global.System.Data.DataColumn("UDParamControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDParamControl)
            Me.columnUDParamDefVal = New Global.System.Data.DataColumn("UDParamDefVal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDParamDefVal)
            Me.columnUDParamTag = New Global.System.Data.DataColumn("UDParamTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUDParamTag)
            ' dtCreateOn and dtLastModified store Date values. The Add function takes them as
            ' Date, which is a value type, so it never passes Nothing for them.
            Me.columndtCreateOn = New Global.System.Data.DataColumn("dtCreateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtCreateOn)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columndtLastModified = New Global.System.Data.DataColumn("dtLastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtLastModified)
            ' The final true argument makes this unique constraint the table's primary key. That
            ' key is what lets FindByvaRptName call Rows.Find, and it is also what rejects
            ' duplicate names.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnvaRptName}, true))
            ' Together with the primary key, this rejects rows that have no name.
            Me.columnvaRptName.AllowDBNull = false
            Me.columnvaRptName.Unique = true
            ' Values are limited to 100 characters, so a name of 101 characters is rejected when
            ' it is assigned.
            Me.columnvaRptName.MaxLength = 100
            Me.columnqRptType.AllowDBNull = false
            ' qRptType is limited to 50 characters and vaRptTitle, below, to 200.
            Me.columnqRptType.MaxLength = 50
            Me.columnvaRptTitle.AllowDBNull = false
            Me.columnvaRptTitle.MaxLength = 200
            Me.columnnvTableName.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so in practice this and the other columns given that
            ' value have no length limit.
            Me.columnnvTableName.MaxLength = 2147483647
            Me.columnnvProcedure.AllowDBNull = false
            Me.columnnvProcedure.MaxLength = 2147483647
            Me.columnnvDisplay.AllowDBNull = false
            Me.columnnvDisplay.MaxLength = 2147483647
            Me.columnnvLink.AllowDBNull = false
            Me.columnnvLink.MaxLength = 2147483647
            Me.columnnvParam.AllowDBNull = false
            Me.columnnvParam.MaxLength = 2147483647
            Me.columnnvOperator.AllowDBNull = false
            Me.columnnvOperator.MaxLength = 2147483647
            Me.columnnvVal.AllowDBNull = false
            Me.columnnvVal.MaxLength = 2147483647
            ' File gets the same unlimited length but keeps AllowDBNull at its default of True.
            Me.columnFile.MaxLength = 2147483647
            Me.columnEditorList.AllowDBNull = false
            Me.columnEditorList.MaxLength = 2147483647
            Me.columnViewerList.AllowDBNull = false
            Me.columnViewerList.MaxLength = 2147483647
            Me.columnUDParamList.AllowDBNull = false
            Me.columnUDParamList.MaxLength = 2147483647
            Me.columnUDParamControl.AllowDBNull = false
            Me.columnUDParamControl.MaxLength = 2147483647
            Me.columnUDParamDefVal.AllowDBNull = false
            Me.columnUDParamDefVal.MaxLength = 2147483647
            Me.columnUDParamTag.AllowDBNull = false
            Me.columnUDParamTag.MaxLength = 2147483647
            Me.columndtCreateOn.AllowDBNull = false
            Me.columnCreateBy.AllowDBNull = false
            ' At 15 characters, CreateBy is the tightest string limit in the table.
            Me.columnCreateBy.MaxLength = 15
            Me.columndtLastModified.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIORptWizardTemplateSaveRow() As aaDORDAVIORptWizardTemplateSaveRow
            ' The row starts detached; it belongs to the table only after it is passed to
            ' AddaaDORDAVIORptWizardTemplateSaveRow.
            Return CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow build the typed row. The CType casts in
            ' NewaaDORDAVIORptWizardTemplateSaveRow, the Add function and the Item property rely on
            ' this.
            Return New aaDORDAVIORptWizardTemplateSaveRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' This reports the typed row class to the base DataTable.
            Return GetType(aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first so that handlers on the untyped RowChanged event run
            ' before typed subscribers. The cast relies on every row in this table being the typed
            ' class.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanged(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing handlers run before a change is committed. An exception thrown by any
            ' handler on either event stops the change.
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanging(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state, so its current values can no
            ' longer be read directly.
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleted(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This is raised before the row is marked Deleted, so handlers can still read its
            ' values here.
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleting(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
            ' Unlike calling Delete on the row, Remove detaches the row at once and leaves no
            ' Deleted row behind for a later save to act on.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type returned here describes the table as any XML Schema content
            ' followed by a diffgram element, instead of listing its columns.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is made only to read its Namespace and its serializable
            ' schema.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            ' This wildcard accepts elements from the XML Schema namespace with lax validation.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' With a MinOccurs of 0 and a MaxOccurs of Decimal.MaxValue, the wildcard may appear
            ' any number of times, or not at all.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes the diffgram namespace and must occur exactly once,
            ' because MinOccurs is 1 and MaxOccurs is left at its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Fixed attributes carry the DataSet namespace and the table type name, which a reader
            ' can use to map the XML back to this typed table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIORptWizardTemplateSaveDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is added to the caller's set below unless an equivalent schema is
            ' already there.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only schemas with the same target namespace are compared; if there are none, the
            ' schema is added directly.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Every schema already registered under that namespace is serialized and
                    ' compared in turn against the serialized DataSet schema in s1.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate, so it is cleared before each write.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A difference in length means the candidate cannot match, so the byte
                        ' comparison is skipped.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per pass, and the loop stops at the
                            ' first unequal pair or when s1 runs out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' If s1 was read to the end, the candidate counts as already present.
                            ' The type is returned without adding a second copy, so a second call
                            ' with the same set takes this path.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both memory streams
                    ' are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no matching schema was found. Either way the caller gets the
            ' same complex type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
