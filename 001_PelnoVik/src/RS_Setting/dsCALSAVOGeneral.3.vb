' Defines part of a typed DataSet: a table of saved report-wizard templates, keyed by vaRptName,
' plus the start of a second table with two columns. InitClass builds the columns in a fixed order
' and sets their constraints. The positional Add overload, the ItemArray of each row and InitVars
' all rely on that order. The overridden row-event hooks re-raise each DataTable row event as a
' typed event carrying the typed row. GetTypedTableSchema supplies the XML schema type used when
' the table is serialized on its own, and it adds the DataSet schema to the caller's schema set
' only when no identical copy is already there.
Option Strict Off
Option Explicit On

Namespace RS_Setting
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
        
        ''' <summary>
        ''' Returns the field that InitClass fills when it builds the table, or that InitVars
        ''' refills after a clone. Callers can reach the column without a lookup by name, and the
        ''' same holds for the other column properties here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UDParamTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUDParamTag
            End Get
        End Property
        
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
        ''' Browsable(false) keeps this property out of designer property grids. The value is just
        ''' the live row count.
        ''' </summary>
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptWizardTemplateSaveRow
            Get
                ' The cast cannot fail for rows from this table, because NewRowFromBuilder creates
                ' every row as the typed row class. An index outside 0 to Count-1 throws from the
                ' Rows collection.
                Return CType(Me.Rows(index),aaDORDAVIORptWizardTemplateSaveRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised only from the OnRow* overrides below. Each fires after
        ''' the matching base DataTable event, with the same row and action.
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
            ' The row must come from NewaaDORDAVIORptWizardTemplateSaveRow or NewRow on this
            ' table. Adding a row owned by another table, or one already added, throws. A
            ' vaRptName that already exists breaks the primary key and throws a
            ' ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIORptWizardTemplateSaveRow(ByVal vaRptName As String, ByVal qRptType As String, ByVal vaRptTitle As String, ByVal nvTableName As String, ByVal nvProcedure As String, ByVal nvDisplay As String, ByVal nvLink As String, ByVal nvParam As String, ByVal nvOperator As String, ByVal nvVal As String, ByVal File As String, ByVal EditorList As String, ByVal ViewerList As String, ByVal UDParamList As String, ByVal UDParamControl As String, ByVal UDParamDefVal As String, ByVal UDParamTag As String, ByVal dtCreateOn As Date, ByVal CreateBy As String, ByVal dtLastModified As Date) As aaDORDAVIORptWizardTemplateSaveRow
            ' NewRow goes through NewRowFromBuilder, so the detached row is already the typed
            ' class before any values are set.
            Dim rowaaDORDAVIORptWizardTemplateSaveRow As aaDORDAVIORptWizardTemplateSaveRow = CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
            ' ItemArray assigns values by position, so this array must follow the column order
            ' built in InitClass. For example, dtCreateOn is the 18th value, at index 17, and it
            ' lands in the 18th column added. Reordering the parameters or the columns would
            ' silently move values into the wrong columns, or throw on a type mismatch between
            ' String and Date.
            Dim columnValuesArray() As Object = New Object() {vaRptName, qRptType, vaRptTitle, nvTableName, nvProcedure, nvDisplay, nvLink, nvParam, nvOperator, nvVal, File, EditorList, ViewerList, UDParamList, UDParamControl, UDParamDefVal, UDParamTag, dtCreateOn, CreateBy, dtLastModified}
            rowaaDORDAVIORptWizardTemplateSaveRow.ItemArray = columnValuesArray
            ' Adding checks the column rules. Every column except File has AllowDBNull false, so a
            ' Nothing in any other string argument throws here. A duplicate vaRptName also throws.
            ' The row is returned already attached, in the Added state.
            Me.Rows.Add(rowaaDORDAVIORptWizardTemplateSaveRow)
            Return rowaaDORDAVIORptWizardTemplateSaveRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByvaRptName(ByVal vaRptName As String) As aaDORDAVIORptWizardTemplateSaveRow
            ' Rows.Find searches the primary key, which is vaRptName, set by the constraint in
            ' InitClass. It returns Nothing when no row matches. The match follows the table's
            ' CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {vaRptName}),aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance and then copies the
            ' schema into it. It copies no rows.
            Dim cln As aaDORDAVIORptWizardTemplateSaveDataTable = CType(MyBase.Clone,aaDORDAVIORptWizardTemplateSaveDataTable)
            ' InitVars rebinds the typed column fields to the clone's own columns by name. Without
            ' it, the typed column properties on the clone would not refer to the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIORptWizardTemplateSaveDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The column indexer by name returns Nothing for a missing name. A table whose schema
            ' lacks one of these columns would therefore leave that field as Nothing, not throw.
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
            ' The order of these Add calls sets each column's ordinal, which the positional Add
            ' overload and ItemArray depend on. A new column added here must also go into that
            ' overload at the same position, and into InitVars.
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
            Me.columndtCreateOn = New Global.System.Data.DataColumn("dtCreateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtCreateOn)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columndtLastModified = New Global.System.Data.DataColumn("dtLastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtLastModified)
            ' The last argument, true, makes this unique constraint the table's primary key.
            ' Rows.Find in FindByvaRptName needs that key, and without it Find throws.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnvaRptName}, true))
            Me.columnvaRptName.AllowDBNull = false
            Me.columnvaRptName.Unique = true
            ' MaxLength is enforced when a value is set. A vaRptName longer than 100 characters is
            ' rejected with an exception, and the same applies to the 50 and 200 limits below.
            Me.columnvaRptName.MaxLength = 100
            Me.columnqRptType.AllowDBNull = false
            Me.columnqRptType.MaxLength = 50
            Me.columnvaRptTitle.AllowDBNull = false
            Me.columnvaRptTitle.MaxLength = 200
            Me.columnnvTableName.AllowDBNull = false
            ' 2147483647 is Integer.MaxValue, so these text columns have no practical length limit
            ' inside the DataSet.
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
            ' File is the only column that gets no AllowDBNull false, so it is the one column a
            ' row may leave as DBNull.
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
            ' Both Date columns are required. The positional Add overload always supplies them,
            ' because Date parameters cannot be Nothing. A row built through
            ' NewaaDORDAVIORptWizardTemplateSaveRow must have both dates set before it is added.
            Me.columndtCreateOn.AllowDBNull = false
            Me.columnCreateBy.AllowDBNull = false
            ' CreateBy accepts at most 15 characters.
            Me.columnCreateBy.MaxLength = 15
            Me.columndtLastModified.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIORptWizardTemplateSaveRow() As aaDORDAVIORptWizardTemplateSaveRow
            ' The row is detached. It is not in the table until it is passed to
            ' AddaaDORDAVIORptWizardTemplateSaveRow.
            Return CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, which makes every row this table creates the typed row
            ' class. The casts in Item and in the event overrides rely on that.
            Return New aaDORDAVIORptWizardTemplateSaveRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base table uses this type when it creates row arrays, such as the result of
            ' Select, so those arrays also hold the typed row class.
            Return GetType(aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first, so handlers of the plain RowChanged event see the change
            ' before typed handlers do.
            MyBase.OnRowChanged(e)
            ' The check reads the hidden backing field of the typed event. The event arguments are
            ' then allocated only when at least one handler is attached.
            If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanged(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' An exception thrown by a RowChanging handler, plain or typed, propagates out of the
            ' change and cancels it. The typed handler runs after the plain one.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanging(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleted fires after Delete has marked the row. Reading current values from a deleted
            ' row throws, so typed handlers should read only original values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleted(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked, so handlers can still read its current
            ' values or throw to stop the delete.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIORptWizardTemplateSaveRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleting(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
            ' Rows.Remove takes the row out of the collection immediately. Unlike Delete, it
            ' leaves no row in the Deleted state to send to a data source later. Removing a row
            ' not in this table throws.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type returned here describes the table for XML serialization. It allows
            ' any number of elements from the XML Schema namespace, then one element from the
            ' diffgram namespace. Two fixed attributes identify the DataSet namespace and this
            ' table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh DataSet instance is built only to read its namespace and its serializable
            ' schema. It holds no data.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIORptWizardTemplateSaveDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is needed because the table's type lives inside it. The
            ' rest of the method makes sure the schema set holds it exactly once.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' An existing schema with the same target namespace is reused only if it is
            ' byte-for-byte identical to this one. Each candidate is written to a stream and
            ' compared with s1.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first. Otherwise
                        ' the bytes of earlier schemas would remain in front of the current one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte walk runs
                        ' only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each ReadByte advances both streams together. The loop stops at the
                            ' end of s1 or at the first differing byte. For two 3-byte streams
                            ' that differ in their second byte, it stops with s1.Position at 2,
                            ' not 3, so there is no match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 reaching its end means every byte matched. The identical schema
                            ' is already in the set, so the type is returned without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' return from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This runs when no schema in the set has the namespace, or when none with it matched
            ' byte for byte. In the second case the set ends up with two schemas for that
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIORptDataDependencyListDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptDataDependencyListRow)
        
        ''' <summary>
        ''' These fields hold the second table's two columns for fast typed access. They are
        ''' assigned when the columns are built.
        ''' </summary>
        Private columnqRptName As Global.System.Data.DataColumn
        
        Private columnsp_Name As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built. InitClass then runs between
            ' BeginInit and EndInit, the DataTable's ISupportInitialize pair, so initialization is
            ' treated as one batch.
            Me.TableName = "aaDORDAVIORptDataDependencyList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. Settings inherited from the DataSet therefore stay inherited in
            ' this table, instead of becoming fixed copies.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString result, which is the culture name. Two locale
            ' objects for the same culture count as equal here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet's
            ' values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
    End Class
    
End Class
End Namespace
