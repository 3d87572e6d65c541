' Defines part of a typed DataTable: one row per vaRptName, holding string columns plus two Date
' columns. InitClass builds the columns, the primary key and the null and length limits. InitVars
' rebinds the column fields by name on a clone, so the typed column properties keep working on
' copies. Rows come from NewRowFromBuilder, enter through the two Add overloads and are looked up
' through Item or FindByvaRptName. The DataTable change hooks re-raise each change as a typed
' event. GetTypedTableSchema describes the table as an XML schema type and adds the DataSet schema
' to a caller's schema set only when no identical copy is already there.
Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
            
            ''' <summary>
            ''' Column properties like this one return the field that InitClass or InitVars
            ''' assigned. Callers can then use the DataColumn object instead of a string name. File
            ''' is the one string column that keeps the default AllowDBNull of true, so reads of it
            ''' must allow for DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnFile
                End Get
            End Property
            
            ''' <summary>
            ''' Like the other list columns below, EditorList is required and has no practical
            ''' length limit. A row without it fails when it is added to the table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EditorListColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEditorList
                End Get
            End Property
            
            ''' <summary>
            ''' ViewerList is set up the same way as EditorList: it is required and has a length
            ''' limit of Integer.MaxValue.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ViewerListColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnViewerList
                End Get
            End Property
            
            ''' <summary>
            ''' UDParamList and the three UDParam columns after it are all required strings with no
            ''' practical length limit.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamListColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUDParamList
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the UDParamControl column. InitClass marks it as not allowing DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamControlColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUDParamControl
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the UDParamDefVal column. Because it is required, an empty default still has
            ''' to be stored as a string value, not as DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamDefValColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUDParamDefVal
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the UDParamTag column, the last of the UDParam columns in column order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamTagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUDParamTag
                End Get
            End Property
            
            ''' <summary>
            ''' dtCreateOn is typed as Date, so MaxLength does not apply to it. Values are converted
            ''' to Date when they are set, and a string that cannot be converted raises an
            ''' exception.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtCreateOnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtCreateOn
                End Get
            End Property
            
            ''' <summary>
            ''' CreateBy has MaxLength 15. Setting a 16-character string into it raises an
            ''' ArgumentException before the row ever reaches the table.
            ''' </summary>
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
                    ' dtLastModified is a required Date, like dtCreateOn. The Add overload takes
                    ' it as the last argument.
                    Return Me.columndtLastModified
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids. The count includes rows marked
            ''' Deleted until AcceptChanges removes them, so it can be larger than the number of
            ''' live rows.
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
            ''' Indexes by position in Rows and raises IndexOutOfRangeException outside 0 to Count -
            ''' 1. The cast holds because NewRowFromBuilder produces every row of this table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptWizardTemplateSaveRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptWizardTemplateSaveRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only from the OnRow overrides below. Each handler
            ''' gets the row already cast to aaDORDAVIORptWizardTemplateSaveRow, together with the
            ''' DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowChanging As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after a row change has been committed to the table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowChanged As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is deleted. The row's values are still readable at this point.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowDeleting As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after deletion, once the row is already in the Deleted state.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowDeleted As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow or NewaaDORDAVIORptWizardTemplateSaveRow.
            ''' A row from another table, or one already added, makes Rows.Add throw. Null and
            ''' uniqueness checks run at this point.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, and returns it so the caller can keep a
            ''' reference. The arguments must follow the column order that InitClass sets up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptWizardTemplateSaveRow(ByVal vaRptName As String, ByVal qRptType As String, ByVal vaRptTitle As String, ByVal nvTableName As String, ByVal nvProcedure As String, ByVal nvDisplay As String, ByVal nvLink As String, ByVal nvParam As String, ByVal nvOperator As String, ByVal nvVal As String, ByVal File As String, ByVal EditorList As String, ByVal ViewerList As String, ByVal UDParamList As String, ByVal UDParamControl As String, ByVal UDParamDefVal As String, ByVal UDParamTag As String, ByVal dtCreateOn As Date, ByVal CreateBy As String, ByVal dtLastModified As Date) As aaDORDAVIORptWizardTemplateSaveRow
                Dim rowaaDORDAVIORptWizardTemplateSaveRow As aaDORDAVIORptWizardTemplateSaveRow = CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
                ' A Nothing argument means no value was given, so the column keeps its default of
                ' DBNull. Rows.Add then rejects this for every required column, which is all of
                ' them except File.
                Dim columnValuesArray() As Object = New Object() {vaRptName, qRptType, vaRptTitle, nvTableName, nvProcedure, nvDisplay, nvLink, nvParam, nvOperator, nvVal, File, EditorList, ViewerList, UDParamList, UDParamControl, UDParamDefVal, UDParamTag, dtCreateOn, CreateBy, dtLastModified}
                ' Assigning ItemArray converts each value to its column's type and applies
                ' MaxLength. For example, a 201-character vaRptTitle fails here, before the row is
                ' added.
                rowaaDORDAVIORptWizardTemplateSaveRow.ItemArray = columnValuesArray
                ' If the row breaks a constraint, such as a vaRptName that already exists,
                ' Rows.Add throws a ConstraintException. The row is then left detached and is not
                ' returned.
                Me.Rows.Add(rowaaDORDAVIORptWizardTemplateSaveRow)
                Return rowaaDORDAVIORptWizardTemplateSaveRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByvaRptName(ByVal vaRptName As String) As aaDORDAVIORptWizardTemplateSaveRow
                ' Searches by the primary key that Constraint1 sets on vaRptName, and returns
                ' Nothing when no row matches. Whether the comparison ignores case follows the
                ' table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {vaRptName}),aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema only, not the rows. It builds the new table
                ' through CreateInstance, which is why the cast succeeds. The clone's column
                ' fields stay unset until InitVars rebinds them.
                Dim cln As aaDORDAVIORptWizardTemplateSaveDataTable = CType(MyBase.Clone,aaDORDAVIORptWizardTemplateSaveDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base DataTable calls this when it needs a fresh table of the same type, for
                ' Clone and Copy.
                Return New aaDORDAVIORptWizardTemplateSaveDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks each column up by name in the existing collection. If a name is absent,
                ' the lookup returns Nothing, and the matching property returns Nothing too, so
                ' these names must match the ones used in InitClass.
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
                ' The order in which columns are added fixes their positions, and
                ' AddaaDORDAVIORptWizardTemplateSaveRow fills them by position. Reordering here without
                ' reordering that array shifts values into the wrong columns.
                Me.columnvaRptName = New Global.System.Data.DataColumn("vaRptName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' vaRptName is the first column and the key used by FindByvaRptName.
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
                ' The two Date columns sit at positions 18 and 20 of the 20 columns. The Add
                ' overload takes Date parameters at those same places.
                Me.columndtCreateOn = New Global.System.Data.DataColumn("dtCreateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtCreateOn)
                Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreateBy)
                Me.columndtLastModified = New Global.System.Data.DataColumn("dtLastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtLastModified)
                ' The final true makes Constraint1 the table's primary key. Rows.Find needs this,
                ' so removing the constraint breaks FindByvaRptName.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnvaRptName}, true))
                Me.columnvaRptName.AllowDBNull = false
                ' Matches Constraint1, so the column reports Unique without adding a second
                ' constraint. Adding a second row with the same vaRptName throws.
                Me.columnvaRptName.Unique = true
                ' Names longer than 100 characters are rejected when the value is set.
                Me.columnvaRptName.MaxLength = 100
                ' qRptType is required and limited to 50 characters.
                Me.columnqRptType.AllowDBNull = false
                Me.columnqRptType.MaxLength = 50
                ' vaRptTitle is required and limited to 200 characters.
                Me.columnvaRptTitle.AllowDBNull = false
                Me.columnvaRptTitle.MaxLength = 200
                Me.columnnvTableName.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so this and the other nv columns have no
                ' practical length limit but still reject DBNull.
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
                ' Only MaxLength is set for File, so it keeps AllowDBNull true and is the only
                ' optional column in the table.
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
                ' Both Date columns need a value. Adding a row with no dtCreateOn or
                ' dtLastModified raises NoNullAllowedException.
                Me.columndtCreateOn.AllowDBNull = false
                Me.columnCreateBy.AllowDBNull = false
                ' Limits CreateBy to 15 characters.
                Me.columnCreateBy.MaxLength = 15
                Me.columndtLastModified.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptWizardTemplateSaveRow() As aaDORDAVIORptWizardTemplateSaveRow
                ' The returned row is not yet in the table. It has to be filled and then passed to
                ' AddaaDORDAVIORptWizardTemplateSaveRow.
                Return CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Lets NewRow and data loading build typed rows instead of plain DataRow objects.
                ' The casts to aaDORDAVIORptWizardTemplateSaveRow elsewhere in this class rely on it.
                Return New aaDORDAVIORptWizardTemplateSaveRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base DataTable uses this type when it creates row arrays for this table.
                ' This keeps arrays it builds internally typed as
                ' aaDORDAVIORptWizardTemplateSaveRow.
                Return GetType(aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call runs first, so untyped RowChanged handlers see the change before
                ' typed ones. The null check skips creating the typed event arguments when nothing
                ' is subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanged(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before the change is applied. An exception thrown from a handler propagates
                ' out of the row operation and stops the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanging(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row is already Deleted here. Reading its current values throws
                ' DeletedRowInaccessibleException, so handlers must read DataRowVersion.Original.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleted(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs while the row still holds its current values. A handler that throws here
                ' stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleting(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted. A later
                ' DataAdapter update therefore sees no deletion for it, whereas row.Delete would
                ' record one.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type that XML serialization uses for this table alone. It also
                ' adds the whole DataSet schema to xs, unless an identical schema is already
                ' there, and returns the type in both cases.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace
                ' with lax validation. This lets an inline schema travel with the data.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the rows themselves.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the DataSet's own namespace, so a reader can
                ' match the type back to this DataSet.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Fixes the table type name attribute. The string must match this class name for
                ' the type to identify the table.
                attribute2.FixedValue = "aaDORDAVIORptWizardTemplateSaveDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The comparison below runs only when xs already holds schemas for the same target
                ' namespace. Otherwise the schema is simply added.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is written
                        ' into s2 after SetLength(0) clears the previous candidate.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only candidates whose serialized length equals s1's are compared
                            ' byte by byte. Any other length is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is exhausted or two bytes
                                ' differ. For example, with 10-byte streams that first differ at
                                ' byte index 3, the loop stops with s1.Position at 4, so the
                                ' candidate is not taken as a match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    ' Returns without adding to xs, so the same schema is not
                                    ' registered twice.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop and any
                        ' exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent. The DataSet
                ' schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
