' Defines two typed DataTable classes nested in the dsCALSAVOGeneral DataSet, with typed access to
' their columns, rows and row events. The template-save table builds twenty columns in InitClass
' and caches each in a field. InitVars re-reads those fields by name after Clone, and
' FindByvaRptName relies on InitClass having made vaRptName a non-null unique primary key. Rows
' come from NewRow, which the overridden NewRowFromBuilder turns into the typed row class, and
' each base row event is raised again as a typed event once the base handler has run.
' GetTypedTableSchema describes the table for XML serialization and adds the DataSet schema to the
' caller's set unless a byte-identical copy with the same target namespace is found. The
' dependency-list table's constructors either build its columns under a fixed name or copy
' settings from a source table.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_GarleNo
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIORptWizardTemplateSaveDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptWizardTemplateSaveRow)
            
            ''' <summary>
            ''' Returns the column cached in columnUDParamTag, so callers can index rows by
            ''' DataColumn without a name lookup; InitClass fills the field and InitVars refreshes
            ''' it after Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property UDParamTagColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnUDParamTag
                End Get
            End Property
            
            ''' <summary>
            ''' dtCreateOn is one of only two Date columns, and InitClass makes it non-null, so
            ''' every added row must carry a creation date.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtCreateOnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtCreateOn
                End Get
            End Property
            
            ''' <summary>
            ''' CreateBy is a non-null string column limited by InitClass to 15 characters, far
            ''' shorter than most other string columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCreateBy
                End Get
            End Property
            
            ''' <summary>
            ''' dtLastModified is the other Date column and is also non-null; the value-list Add
            ''' overload takes it as a Date, so that path cannot leave it empty.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtLastModifiedColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columndtLastModified
                End Get
            End Property
            
            ''' <summary>
            ''' Reads Rows.Count live on each call, so rows marked Deleted but not yet accepted are
            ''' still counted; Browsable(false) keeps the property out of designer property grids.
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
            ''' Default indexer that casts the untyped row to the typed row class; an index outside
            ''' 0 to Count - 1 throws from the Rows collection, and rows marked Deleted are still
            ''' returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptWizardTemplateSaveRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptWizardTemplateSaveRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed row events are raised by the OnRow overrides below, always after the
            ''' matching base DataTable event has fired.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowChanging As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowChanged As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowDeleting As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptWizardTemplateSaveRowDeleted As aaDORDAVIORptWizardTemplateSaveRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row the caller built and filled; unlike the value-list overload it returns
            ''' nothing, because the caller already holds the reference.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
                ' The row must come from NewaaDORDAVIORptWizardTemplateSaveRow on this table. A row
                ' already in a table, or one whose key is already present, makes Add throw.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call; the arguments map by position onto the
            ''' columns, and the new row is returned already attached to this table.
            ''' </summary>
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
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds;
                ' the row stays detached until the Rows.Add below.
                Dim rowaaDORDAVIORptWizardTemplateSaveRow As aaDORDAVIORptWizardTemplateSaveRow = CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
                ' Element order must match column ordinals: element 0 lands in vaRptName, element
                ' 17 in dtCreateOn and element 19 in dtLastModified, so swapping two arguments
                ' silently puts values in the wrong columns.
                Dim columnValuesArray() As Object = New Object() {vaRptName, qRptType, vaRptTitle, nvTableName, nvProcedure, nvDisplay, nvLink, nvParam, nvOperator, nvVal, File, EditorList, ViewerList, UDParamList, UDParamControl, UDParamDefVal, UDParamTag, dtCreateOn, CreateBy, dtLastModified}
                ' Each value is converted to its column's type here, so a value that cannot
                ' convert throws; the non-null, length and unique rules from InitClass are
                ' enforced no later than the Add that follows.
                rowaaDORDAVIORptWizardTemplateSaveRow.ItemArray = columnValuesArray
                ' Adding raises RowChanging and RowChanged with the Add action, so the typed
                ' events fire too; a second row with an existing vaRptName throws a
                ' ConstraintException and the row is not added.
                Me.Rows.Add(rowaaDORDAVIORptWizardTemplateSaveRow)
                Return rowaaDORDAVIORptWizardTemplateSaveRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByvaRptName(ByVal vaRptName As String) As aaDORDAVIORptWizardTemplateSaveRow
                ' Rows.Find searches the primary key set by the constraint in InitClass and
                ' returns Nothing when no row matches; string matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {vaRptName}),aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone copies the schema into a new table from CreateInstance, but the
                ' typed column fields are not carried over, so InitVars must rebind them; without
                ' it the typed column properties would not point at the clone's columns.
                Dim cln As aaDORDAVIORptWizardTemplateSaveDataTable = CType(MyBase.Clone,aaDORDAVIORptWizardTemplateSaveDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy create their new table through this, which makes the
                ' cast in Clone valid.
                Return New aaDORDAVIORptWizardTemplateSaveDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Binds each field by column name; a name missing from Columns yields Nothing, so
                ' any rename in InitClass must be repeated here.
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
                ' The order of these Add calls fixes each column's ordinal, and
                ' AddaaDORDAVIORptWizardTemplateSaveRow depends on that order.
                Me.columnvaRptName = New Global.System.Data.DataColumn("vaRptName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Column ordinals follow this Add order, from 0 for vaRptName up to 19 for
                ' dtLastModified.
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
                ' dtCreateOn and dtLastModified are the only columns typed as Date; all the others
                ' hold strings.
                Me.columndtCreateOn = New Global.System.Data.DataColumn("dtCreateOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtCreateOn)
                Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCreateBy)
                Me.columndtLastModified = New Global.System.Data.DataColumn("dtLastModified", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columndtLastModified)
                ' The final true argument makes this constraint the table's primary key on
                ' vaRptName, which is what Rows.Find in FindByvaRptName searches.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnvaRptName}, true))
                ' A null report name would break the key, so it is refused, and the name is capped
                ' at 100 characters.
                Me.columnvaRptName.AllowDBNull = false
                Me.columnvaRptName.Unique = true
                Me.columnvaRptName.MaxLength = 100
                Me.columnqRptType.AllowDBNull = false
                Me.columnqRptType.MaxLength = 50
                Me.columnvaRptTitle.AllowDBNull = false
                Me.columnvaRptTitle.MaxLength = 200
                Me.columnnvTableName.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so this and the other text columns with the same
                ' limit have no practical length cap.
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
                ' File is the only column whose AllowDBNull is left at its default of true, so it
                ' is the one value a row may omit.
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
                ' A CreateBy longer than 15 characters is rejected, for example a 16-character
                ' user name.
                Me.columnCreateBy.MaxLength = 15
                Me.columndtLastModified.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptWizardTemplateSaveRow() As aaDORDAVIORptWizardTemplateSaveRow
                ' Returns a detached row with default values; all nineteen non-null columns, every
                ' one except File, must be set before it is added, or the Add throws.
                Return CType(Me.NewRow,aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' Called by NewRow with the builder that links the row to this table, so every row
                ' this table creates is the typed row class.
                Return New aaDORDAVIORptWizardTemplateSaveRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row class it holds, so the row arrays it builds use
                ' the typed class.
                Return GetType(aaDORDAVIORptWizardTemplateSaveRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, then the typed event;
                ' the cast holds because all rows come from NewRowFromBuilder.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanged(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' An exception from a RowChanging handler cancels the pending change; if a base
                ' handler throws, the typed Changing event is never raised.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIORptWizardTemplateSaveRowChanging(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row is marked Deleted; its current values can no longer be read
                ' through the row, only its original version.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleted(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the delete takes effect, so handlers here can still read the row's
                ' current values.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIORptWizardTemplateSaveRowDeleting(Me, New aaDORDAVIORptWizardTemplateSaveRowChangeEvent(CType(e.Row,aaDORDAVIORptWizardTemplateSaveRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptWizardTemplateSaveRow(ByVal row As aaDORDAVIORptWizardTemplateSaveRow)
                ' Rows.Remove takes the row out of the table altogether instead of marking it
                ' Deleted, so no pending delete remains for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds a complex type whose content is two wildcards and whose attributes name
                ' the DataSet namespace and this table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet is made only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The first wildcard accepts any number of elements, zero included, from the XML
                ' Schema namespace, with lax validation, for the inline schema a DataSet writes.
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' the format a DataSet uses to serialize its rows and changes.
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attribute values tell a reader which DataSet namespace and which table
                ' type the serialized data belongs to.
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORptWizardTemplateSaveDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already has schemas for this target namespace, each is compared
                ' byte by byte with this one so an identical schema is not added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, while s2 is truncated with
                        ' SetLength(0) and rewritten for each candidate schema.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for any candidate of a
                            ' different size.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or the
                                ' first unequal byte; for two 1000-byte schemas that differ at
                                ' index 10, the loop exits with Position 11.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' A position short of the end means a mismatch was found, so the
                                ' search moves on to the next candidate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams even when the early Return inside
                        ' the loop is taken.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no byte-identical schema was found; a different schema already
                ' under the same namespace stays in the set next to this one.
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
            ''' BeginInit and EndInit bracket InitClass so the table's initialization completes only
            ''' once all of its columns are set up.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' This constructor always uses the fixed table name, whereas the copy constructor
                ' takes the name from the source table.
                Me.TableName = "aaDORDAVIORptDataDependencyList"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                ' The source table must belong to a DataSet, because table.DataSet is read without
                ' a check.
                MyBase.New
                Me.TableName = table.TableName
                ' Case sensitivity is copied only when the source table differs from its DataSet;
                ' otherwise the new table keeps its own setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, so two locales with the same name
                ' count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied every time, and no columns or rows are
                ' copied here.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
        End Class
        
    End Class
    
End Namespace
