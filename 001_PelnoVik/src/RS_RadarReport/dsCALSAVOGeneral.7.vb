' Holds part of a typed DataTable for saved report-wizard templates, keyed by the report name
' vaRptName. InitClass builds the twenty columns and their constraints and stores each column in a
' field. InitVars fills the same fields again by looking up column names, and Clone depends on it.
' Rows come from NewRow, which goes through NewRowFromBuilder, so every cast to the typed row in
' this class holds. Each base row-event override raises a matching typed event.
' GetTypedTableSchema describes the table for XML schema use and adds the dataset's schema to the
' given set unless an identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
            Inherits TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
            
            ''' <summary>
            ''' Returns the field set by InitClass or InitVars, so it is Nothing until one of them
            ''' has run. File is the only column that InitClass leaves nullable; every other column
            ''' has AllowDBNull set to false.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FileColumn() As DataColumn
                Get
                    Return Me.columnFile
                End Get
            End Property
            
            ''' <summary>
            ''' EditorList, and ViewerList below, are required strings whose MaxLength is
            ''' Integer.MaxValue.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EditorListColumn() As DataColumn
                Get
                    Return Me.columnEditorList
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ViewerListColumn() As DataColumn
                Get
                    Return Me.columnViewerList
                End Get
            End Property
            
            ''' <summary>
            ''' The four UDParam columns that follow are likewise required strings with no practical
            ''' length limit.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamListColumn() As DataColumn
                Get
                    Return Me.columnUDParamList
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamControlColumn() As DataColumn
                Get
                    Return Me.columnUDParamControl
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamDefValColumn() As DataColumn
                Get
                    Return Me.columnUDParamDefVal
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamTagColumn() As DataColumn
                Get
                    Return Me.columnUDParamTag
                End Get
            End Property
            
            ''' <summary>
            ''' dtCreateOn is typed Date rather than String, and InitClass gives it no MaxLength
            ''' because that setting only applies to string columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtCreateOnColumn() As DataColumn
                Get
                    Return Me.columndtCreateOn
                End Get
            End Property
            
            ''' <summary>
            ''' CreateBy is the shortest text column. InitClass limits it to 15 characters and marks
            ''' it non-null.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreateByColumn() As DataColumn
                Get
                    Return Me.columnCreateBy
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtLastModifiedColumn() As DataColumn
                Get
                    Return Me.columndtLastModified
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from property grids and designers.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows still holds rows that are marked deleted until their changes are
                    ' accepted, so those rows are included in this count.
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Reads by position in Rows, not by key. An index outside 0 to Count - 1 throws from
            ''' the Rows indexer.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptWizardTemplateSaveRow
                Get
                    ' The cast cannot fail for rows this table created, because NewRowFromBuilder
                    ' builds every row as the typed class.
                    Return CType(Me.Rows(index),aaDORDAVIORptWizardTemplateSaveRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base RowChanging, RowChanged, RowDeleting and
            ''' RowDeleted events. They are raised from the overrides further down, after the base
            ''' handlers have run.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowChanging As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowChanged As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowDeleting As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowDeleted As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
                ' A row already held by another table is refused. Rows made by
                ' NewaaDORDAVIORptWizardTemplateSaveRow avoid this.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds a row from one value per column and adds it in a single call. The typed
            ''' parameters keep the two date columns as Date and every other column as String.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
                ' NewRow gives a detached row of the typed class, and its values can be set before
                ' the table checks any constraint.
                Dim rowaaDORDAVIORptWizardTemplateSaveRow As aaDORDAVIORptWizardTemplateSaveRow = CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
                ' The array must follow the column order in InitClass, because ItemArray assigns
                ' by position. For example, element 0 goes to vaRptName, element 17 to dtCreateOn
                ' and element 19 to dtLastModified, which makes 20 values for 20 columns.
                Dim columnValuesArray() As Object = New Object() {vaRptName, qRptType, vaRptTitle, nvTableName, nvProcedure, nvDisplay, nvLink, nvParam, nvOperator, nvVal, _
                        File, EditorList, ViewerList, UDParamList, UDParamControl, UDParamDefVal, UDParamTag, dtCreateOn, CreateBy, dtLastModified}
                ' Assigning ItemArray sets all columns at once. A value that cannot be converted
                ' to its column's type makes the assignment throw before the row reaches the
                ' table.
                rowaaDORDAVIORptWizardTemplateSaveRow.ItemArray = columnValuesArray
                ' Constraints are checked here. A vaRptName already in the table breaks the unique
                ' primary key, and a missing value in any column except File breaks AllowDBNull.
                ' In both cases Add throws and the row is not added.
                Me.Rows.Add(rowaaDORDAVIORptWizardTemplateSaveRow)
                Return rowaaDORDAVIORptWizardTemplateSaveRow
            End Function
            
            ''' <summary>
            ''' Finds a row by primary key. This works only because InitClass makes vaRptName the
            ''' primary key; without a key, Rows.Find throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByvaRptName(ByVal vaRptName As String) As aaDORDAVIORptWizardTemplateSaveRow
                ' The key array has one element because the key has one column. When no row
                ' matches, Find returns Nothing and the cast passes Nothing through, so callers
                ' must check for it.
                Return CType(Me.Rows.Find(New Object() {vaRptName}),aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema but no rows. It creates the new object through
                ' CreateInstance, which is why the cast to this class succeeds.
                Dim cln As aaDORDAVIORptWizardTemplateSaveDataTable = CType(MyBase.Clone,aaDORDAVIORptWizardTemplateSaveDataTable)
                ' The copied columns were not made by InitClass, so the clone's column fields stay
                ' Nothing until InitVars binds them by name. Without this call, every column
                ' property on the clone would return Nothing.
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class uses this when it copies or clones the table, so the copy stays
                ' an aaDORDAVIORptWizardTemplateSaveDataTable instead of a plain DataTable.
                Return New aaDORDAVIORptWizardTemplateSaveDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A lookup by a name that does not exist returns Nothing rather than throwing, so
                ' each string here must match the name used in InitClass exactly.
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
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls sets each column's ordinal, 0 through 19, and
                ' the ItemArray in the long Add overload depends on that order.
                Me.columnvaRptName = New DataColumn("vaRptName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaRptName)
                Me.columnqRptType = New DataColumn("qRptType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptType)
                Me.columnvaRptTitle = New DataColumn("vaRptTitle", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaRptTitle)
                Me.columnnvTableName = New DataColumn("nvTableName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnvTableName)
                Me.columnnvProcedure = New DataColumn("nvProcedure", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnvProcedure)
                Me.columnnvDisplay = New DataColumn("nvDisplay", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnvDisplay)
                Me.columnnvLink = New DataColumn("nvLink", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnvLink)
                Me.columnnvParam = New DataColumn("nvParam", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnvParam)
                Me.columnnvOperator = New DataColumn("nvOperator", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnvOperator)
                Me.columnnvVal = New DataColumn("nvVal", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnnvVal)
                Me.columnFile = New DataColumn("File", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFile)
                Me.columnEditorList = New DataColumn("EditorList", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEditorList)
                Me.columnViewerList = New DataColumn("ViewerList", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnViewerList)
                Me.columnUDParamList = New DataColumn("UDParamList", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUDParamList)
                Me.columnUDParamControl = New DataColumn("UDParamControl", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUDParamControl)
                Me.columnUDParamDefVal = New DataColumn("UDParamDefVal", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUDParamDefVal)
                Me.columnUDParamTag = New DataColumn("UDParamTag", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUDParamTag)
                Me.columndtCreateOn = New DataColumn("dtCreateOn", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtCreateOn)
                Me.columnCreateBy = New DataColumn("CreateBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreateBy)
                Me.columndtLastModified = New DataColumn("dtLastModified", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtLastModified)
                ' Passing true makes this unique constraint the table's primary key on vaRptName.
                ' That key is what FindByvaRptName searches, and it rejects a second row with the
                ' same report name.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnvaRptName}, true))
                Me.columnvaRptName.AllowDBNull = false
                Me.columnvaRptName.Unique = true
                ' The length limits are 100 for vaRptName, 50 for qRptType, 200 for vaRptTitle and
                ' 15 for CreateBy. String values longer than their column's limit are rejected.
                Me.columnvaRptName.MaxLength = 100
                Me.columnqRptType.AllowDBNull = false
                Me.columnqRptType.MaxLength = 50
                Me.columnvaRptTitle.AllowDBNull = false
                Me.columnvaRptTitle.MaxLength = 200
                Me.columnnvTableName.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so this and the other long text columns have no
                ' practical length limit.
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
                ' Unlike its neighbours, File has no AllowDBNull line, so it keeps the default and
                ' accepts DBNull.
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
                ' The two date columns are non-null but have no MaxLength, since a length limit
                ' has no meaning for Date values.
                Me.columndtCreateOn.AllowDBNull = false
                Me.columnCreateBy.AllowDBNull = false
                Me.columnCreateBy.MaxLength = 15
                Me.columndtLastModified.AllowDBNull = false
            End Sub
            
            ''' <summary>
            ''' No column here is given a DefaultValue, so every column in the new row starts as
            ''' DBNull. Each column except File must be filled before the row is added, or the add
            ''' fails on AllowDBNull.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptWizardTemplateSaveRow() As aaDORDAVIORptWizardTemplateSaveRow
                ' The returned row is detached. It only joins the table, and only gets its
                ' constraints checked, once it is passed to AddaaDORDAVIORptWizardTemplateSaveRow.
                Return CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' NewRow calls this, which makes every row this table creates an
                ' aaDORDAVIORptWizardTemplateSaveRow. The CType casts in this class depend on that.
                Return New aaDORDAVIORptWizardTemplateSaveRow(builder)
            End Function
            
            ''' <summary>
            ''' The base DataTable uses this type when it creates arrays of rows, so those arrays
            ''' hold the typed row class.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            ''' <summary>
            ''' The base handlers run first, then the typed event. The typed event wraps the same
            ''' row and DataRowAction so that subscribers get the row without casting.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The check for a subscriber skips building the typed event arguments when no
                ' handler is attached.
                If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanged(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' An exception thrown from a RowChanging handler, base or typed, stops the pending
            ''' change and reaches the code that made it.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanging(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row is in the Deleted state, so handlers can no longer read its
            ''' current values without an exception.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleted(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, so handlers can still read its values here.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleting(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that deletion at once. No deleted row is
            ''' left behind to report as a pending change, unlike calling Delete on the row.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds an XML complex type that describes this table as a sequence of wildcard
            ''' content with two fixed attributes. It also makes sure the dataset's own schema is
            ''' present in xs before returning.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows any number of elements, including none, from the W3C
                ' XML Schema namespace. This lets an inline schema appear, and Lax processing
                ' validates those elements only where a matching definition is known.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires one element from the diffgram namespace. MaxOccurs
                ' is left at its default, so exactly one element is allowed.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The new dsCALSAVOGeneral instance is used only to read its namespace and its
                ' serializable schema.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                ' The fixed tableTypeName names the typed table class that this complex type
                ' stands for.
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORptWizardTemplateSaveDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's serializable schema is the one that gets compared with xs and,
                ' when no copy is found, added to it.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the same target namespace, each one is written
                ' out and compared byte by byte with dsSchema. This keeps an identical schema from
                ' being added a second time.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before each candidate, so bytes left from an earlier,
                            ' longer schema cannot affect the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop cheaply. For example, a
                            ' 1200-byte dsSchema is never compared byte by byte with a 1180-byte
                            ' candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Both streams move forward together one byte at a time. The loop
                                ' stops when s1 is used up or when a pair of bytes differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop has used up all of s1, the candidate counts as a
                                ' match. The type is returned and dsSchema is not added.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns early
                        ' on a match or goes on to add the schema.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This line is reached when xs has no schema for the namespace or when no
                ' candidate matched, so dsSchema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
