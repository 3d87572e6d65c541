' Defines part of a strongly typed DataSet. Its main table holds one row per saved report-wizard
' template, keyed by a report name of up to 100 characters, with twenty typed columns: mostly
' strings plus two non-null dates. InitClass builds the columns and constraints once, InitVars
' points the column fields at an existing column set after cloning, and NewRowFromBuilder makes
' every NewRow call produce the typed row class that the casts elsewhere expect. The base table's
' row change and delete notifications are forwarded as typed events, and a shared method supplies
' XML schema information for serialization. A second table class adds constructors that either
' build a fresh dependency-list table or copy naming and locale settings from an existing table.
Option Strict Off
Option Explicit On


Namespace RS_Common
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
        
        ''' <summary>
        ''' Each column property returns the field that InitClass (new table) or InitVars (clone)
        ''' assigned, so callers can index rows or build expressions by DataColumn object instead of
        ''' by column-name string.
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
        
        ''' <summary>
        ''' Both date columns, this one and dtCreateOn, are typed as Date and marked non-null in
        ''' InitClass, so a row cannot be added while either is unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dtLastModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndtLastModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts the DataRowCollection directly, so rows marked Deleted but not yet
                ' accepted are still included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptWizardTemplateSaveRow
            Get
                ' The index is a position in Rows, not a key; an out-of-range index throws from
                ' the underlying collection, and the cast succeeds because NewRowFromBuilder only
                ' creates this row type.
                Return CType(Me.Rows(index),aaDORDAVIORptWizardTemplateSaveRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow* overrides below, each after the base
        ''' class has raised its untyped DataTable event for the same change.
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
            ' The row must have been created by this table, for example through
            ' NewaaDORDAVIORptWizardTemplateSaveRow. Adding it runs the primary-key and non-null
            ' checks, so a duplicate or missing vaRptName fails here.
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
                    ByVal UDParamTag As String,  ByVal dtCreateOn As Date, ByVal CreateBy As String, ByVal dtLastModified As Date) As aaDORDAVIORptWizardTemplateSaveRow
            ' NewRow goes through NewRowFromBuilder, so the returned DataRow is already the typed
            ' row and the cast cannot fail.
            Dim rowaaDORDAVIORptWizardTemplateSaveRow As aaDORDAVIORptWizardTemplateSaveRow = CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
            ' The twenty values must stay in the same order as the columns added in InitClass. For
            ' example, dtCreateOn is the 18th value and lands in the 18th column, which is typed
            ' Date.
            Dim columnValuesArray() As Object = New Object() {vaRptName, qRptType, vaRptTitle, nvTableName, nvProcedure, nvDisplay, nvLink, nvParam, nvOperator, nvVal, File, EditorList, ViewerList, UDParamList, UDParamControl, UDParamDefVal, UDParamTag, dtCreateOn, CreateBy, dtLastModified}
            ' Assigning ItemArray puts each value into the column at the same position. A string
            ' longer than that column's MaxLength, such as a 16-character CreateBy, is rejected at
            ' this point.
            rowaaDORDAVIORptWizardTemplateSaveRow.ItemArray = columnValuesArray
            ' The row only joins the table here, so the uniqueness check on vaRptName and the
            ' non-null checks run now. A failure leaves the table unchanged and the row detached.
            Me.Rows.Add(rowaaDORDAVIORptWizardTemplateSaveRow)
            Return rowaaDORDAVIORptWizardTemplateSaveRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByvaRptName(ByVal vaRptName As String) As aaDORDAVIORptWizardTemplateSaveRow
            ' Rows.Find works because InitClass makes vaRptName the primary key; it returns
            ' Nothing when no row has that name.
            Return CType(Me.Rows.Find(New Object() {vaRptName}),aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a new instance created by CreateInstance.
            ' Without the InitVars call, the clone's column fields would stay unset, and the typed
            ' column properties would return nothing usable.
            Dim cln As aaDORDAVIORptWizardTemplateSaveDataTable = CType(MyBase.Clone,aaDORDAVIORptWizardTemplateSaveDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this whenever it needs an empty table of the same kind, as in
            ' Clone, so the copy keeps this derived type.
            Return New aaDORDAVIORptWizardTemplateSaveDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so the fields refer to whatever columns the table
            ' already has; a name that is absent leaves its field as Nothing.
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
            ' The order of the columns added here defines the ItemArray order used by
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
            Me.columndtCreateOn = New Global.System.Data.DataColumn("dtCreateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtCreateOn)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columndtLastModified = New Global.System.Data.DataColumn("dtLastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndtLastModified)
            ' Passing True makes this unique constraint the table's primary key, which
            ' FindByvaRptName and Rows.Find depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnvaRptName}, true))
            ' The report name is required, unique and at most 100 characters, so it can serve as
            ' the lookup key for saved templates.
            Me.columnvaRptName.AllowDBNull = false
            Me.columnvaRptName.Unique = true
            Me.columnvaRptName.MaxLength = 100
            Me.columnqRptType.AllowDBNull = false
            Me.columnqRptType.MaxLength = 50
            Me.columnvaRptTitle.AllowDBNull = false
            Me.columnvaRptTitle.MaxLength = 200
            Me.columnnvTableName.AllowDBNull = false
            ' 2147483647 equals Integer.MaxValue, so the text columns set to this length have no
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
            ' File is the only column that is not marked non-null, so it is the one value a
            ' template row may leave as DBNull.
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
            ' CreateBy is capped at 15 characters, much shorter than the other text columns, so
            ' longer values are rejected when the row is filled.
            Me.columnCreateBy.MaxLength = 15
            Me.columndtLastModified.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIORptWizardTemplateSaveRow() As aaDORDAVIORptWizardTemplateSaveRow
            ' The returned row is detached: it has this table's columns but is not in Rows until
            ' it is passed to AddaaDORDAVIORptWizardTemplateSaveRow.
            Return CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every NewRow call on this table ends here, which is why the casts to
            ' aaDORDAVIORptWizardTemplateSaveRow throughout the class are safe to perform.
            Return New aaDORDAVIORptWizardTemplateSaveRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Reports the typed row class to the base table, which uses it for arrays of rows it
            ' returns.
            Return GetType(aaDORDAVIORptWizardTemplateSaveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call comes first, so untyped RowChanged handlers run before the typed
            ' handlers, which receive the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanged(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before the change is applied, so a handler that throws here stops
            ' the add or edit.
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanging(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs, the row is in the Deleted state, so reading its current
            ' column values throws; handlers should use only the row reference and action.
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleted(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleting(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' no deletion is left for a later update to send.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' XML serialization calls this through the schema-provider attribute. It returns a
            ' complex type and, as a side effect, makes sure the DataSet's schema is in xs.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, such
            ' as an inline schema, and is checked only leniently.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires exactly one element from the diffgram namespace, which
            ' carries the row data and change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values tie the type to this DataSet's namespace and to this
            ' table's type name.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIORptWizardTemplateSaveDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet's own schema is what must be present in xs for the type above to
            ' resolve.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas for this namespace, each one is compared byte by byte
            ' with the DataSet's schema before anything is added, so the same schema is not added
            ' twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the DataSet schema serialized once and reused for every comparison;
                    ' s2 is cleared and refilled for each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized lengths are skipped without reading
                        ' bytes. For example, 1,200 bytes against 1,180 bytes moves straight to
                        ' the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each test reads one byte from each stream. The loop stops at the
                            ' first unequal pair or when s1 reaches its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The candidate counts as the same schema when s1's position has
                            ' reached its length, and the type is returned without changing xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether a match returned early or an exception was
                    ' thrown.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched, so the DataSet's
            ' schema is registered before the type is returned.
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
        ''' Builds an empty dependency-list table with its name and columns in place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass so that the columns and constraints belong to
            ' a table that is already named.
            Me.TableName = "aaDORDAVIORptDataDependencyList"
            ' InitClass runs between BeginInit and EndInit, so the table treats the column and
            ' constraint setup as one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Takes naming and locale settings from an existing table; this constructor does not
            ' copy columns or rows.
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet is read without a check, so the source table must belong to a DataSet
            ' or this line throws.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, and only a value that differs from the
            ' DataSet's is set, so matching values keep following the DataSet.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Like CaseSensitive and Locale, the namespace is copied only when the source table
            ' overrides the one from its DataSet.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied as they are, without comparing them to the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
    End Class
    
End Class
End Namespace
