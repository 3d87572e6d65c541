' Defines the strongly typed AML_AlgoParam table inside the dsCALSAVOCompliance data set, together
' with the opening of a second typed table for AML_ProductGroupCalsavo. A new table builds its
' columns and key in InitClass, while deserialization and Clone reuse existing columns and only
' re-bind the cached column fields through InitVars. Rows are always created as AML_AlgoParamRow
' through NewRowFromBuilder, which lets the indexer, Find and the typed row events cast safely.
' GetTypedTableSchema supplies the XML schema type and registers the data set schema in the
' caller's schema set at most once per identical content.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOCompliance
    
    Partial Public Class dsCALSAVOCompliance
        Inherits DataSet
        
        ''' <summary>
        ''' XmlSchemaProviderAttribute makes XML serialization call the shared GetTypedTableSchema
        ''' for this table's schema type instead of reflecting over the class. Serializable permits
        ''' binary serialization, which comes back through the protected SerializationInfo
        ''' constructor.
        ''' </summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class AML_AlgoParamDataTable
            Inherits TypedTableBase(Of AML_AlgoParamRow)
            
            ''' <summary>
            ''' Each column field caches the DataColumn of the same name. InitClass sets it when the
            ''' table is built, and InitVars sets it when the columns already exist, so the accessor
            ''' properties return whatever either of them assigned last.
            ''' </summary>
            Private columnAlgoParamID As DataColumn
            
            ''' <summary>
            ''' qProductGroup and qBreachCode are required strings of at most 50 characters, as
            ''' InitClass configures them.
            ''' </summary>
            Private columnqProductGroup As DataColumn
            
            Private columnqBreachCode As DataColumn
            
            Private columnScore As DataColumn
            
            Private columnLookbackMonths As DataColumn
            
            Private columnCountLimit As DataColumn
            
            ''' <summary>
            ''' ValueLimit is the only Decimal column; Score, LookbackMonths, CountLimit and
            ''' ScoreCap are Integer and all are required.
            ''' </summary>
            Private columnValueLimit As DataColumn
            
            Private columnScoreCap As DataColumn
            
            ''' <summary>
            ''' EffectiveDate, EndDate and KeyInDate are required Date columns.
            ''' </summary>
            Private columnEffectiveDate As DataColumn
            
            Private columnEndDate As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket the column and constraint setup, so the table
                ' defers its initialization work until all columns and the primary key exist.
                MyBase.New
                Me.TableName = "AML_AlgoParam"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies naming and sizing from an existing table. The table passed in must belong
                ' to a data set, since its DataSet properties are read. The column fields are not
                ' assigned here, so the accessor properties return Nothing until InitVars runs.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its data set's value, so matching values keep following the data set.
                ' Locales are compared by name, so a table and data set that both report the same
                ' culture name are treated as equal.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized state. InitVars
                ' then looks them up by name; calling InitClass here instead would try to add
                ' columns with names already present and fail.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The column accessors give callers the DataColumn objects for typed access, binding
            ''' and expressions, without repeating column names as strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AlgoParamIDColumn() As DataColumn
                Get
                    Return Me.columnAlgoParamID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qProductGroupColumn() As DataColumn
                Get
                    Return Me.columnqProductGroup
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qBreachCodeColumn() As DataColumn
                Get
                    Return Me.columnqBreachCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ScoreColumn() As DataColumn
                Get
                    Return Me.columnScore
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LookbackMonthsColumn() As DataColumn
                Get
                    Return Me.columnLookbackMonths
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CountLimitColumn() As DataColumn
                Get
                    Return Me.columnCountLimit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueLimitColumn() As DataColumn
                Get
                    Return Me.columnValueLimit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ScoreCapColumn() As DataColumn
                Get
                    Return Me.columnScoreCap
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EffectiveDateColumn() As DataColumn
                Get
                    Return Me.columnEffectiveDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EndDateColumn() As DataColumn
                Get
                    Return Me.columnEndDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(false) hides this row count from design-time property grids; the
                    ' value is simply the size of Rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AML_AlgoParamRow
                Get
                    ' The cast cannot fail for rows of this table, because NewRowFromBuilder makes
                    ' every row an AML_AlgoParamRow. An index outside 0 to Count - 1 throws from
                    ' Rows.
                    Return CType(Me.Rows(index),AML_AlgoParamRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow overrides below, after the base
            ''' class has raised its untyped event, and carry the typed row with the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_AlgoParamRowChanging As AML_AlgoParamRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_AlgoParamRowChanged As AML_AlgoParamRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_AlgoParamRowDeleting As AML_AlgoParamRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event AML_AlgoParamRowDeleted As AML_AlgoParamRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddAML_AlgoParamRow(ByVal row As AML_AlgoParamRow)
                ' The row must have been created by this table, for example by
                ' NewAML_AlgoParamRow. A missing required value, a string over 50 characters or a
                ' duplicate AlgoParamID makes the add throw.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddAML_AlgoParamRow(ByVal qProductGroup As String, ByVal qBreachCode As String, ByVal Score As Integer, ByVal LookbackMonths As Integer, ByVal CountLimit As Integer, ByVal ValueLimit As Decimal, ByVal ScoreCap As Integer, ByVal EffectiveDate As Date, ByVal EndDate As Date, ByVal KeyInDate As Date, ByVal KeyInBy As String) As AML_AlgoParamRow
                ' Builds, fills and attaches a row in one call and returns it so the caller can
                ' read the AlgoParamID assigned to it.
                Dim rowAML_AlgoParamRow As AML_AlgoParamRow = CType(Me.NewRow,AML_AlgoParamRow)
                ' Values must follow the column order set up in InitClass. Nothing in the first
                ' slot leaves AlgoParamID to its auto-increment, so on an empty table the first
                ' call yields ID -1 and the second -2.
                Dim columnValuesArray() As Object = New Object() {Nothing, qProductGroup, qBreachCode, Score, LookbackMonths, CountLimit, ValueLimit, ScoreCap, EffectiveDate, EndDate, KeyInDate, KeyInBy}
                rowAML_AlgoParamRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowAML_AlgoParamRow)
                Return rowAML_AlgoParamRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByAlgoParamID(ByVal AlgoParamID As Integer) As AML_AlgoParamRow
                ' Rows.Find searches the primary key created by Constraint1 in InitClass and
                ' returns Nothing when no row has the given ID. Locally added rows carry negative
                ' IDs, so FindByAlgoParamID(-1) finds the first row added through
                ' AddAML_AlgoParamRow.
                Return CType(Me.Rows.Find(New Object() {AlgoParamID}),AML_AlgoParamRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone obtains its instance from CreateInstance and copies this table's
                ' schema into it. InitVars then re-binds the clone's fields by name, so they point
                ' at the clone's own columns.
                Dim cln As AML_AlgoParamDataTable = CType(MyBase.Clone,AML_AlgoParamDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a fresh table of the same kind, as
                ' in Clone, so the result stays an AML_AlgoParamDataTable.
                Return New AML_AlgoParamDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A column lookup by name returns Nothing when the name is absent, so every name
                ' here must match the one used in InitClass. Renaming a column in only one of the
                ' two methods leaves its field as Nothing.
                Me.columnAlgoParamID = MyBase.Columns("AlgoParamID")
                Me.columnqProductGroup = MyBase.Columns("qProductGroup")
                Me.columnqBreachCode = MyBase.Columns("qBreachCode")
                Me.columnScore = MyBase.Columns("Score")
                Me.columnLookbackMonths = MyBase.Columns("LookbackMonths")
                Me.columnCountLimit = MyBase.Columns("CountLimit")
                Me.columnValueLimit = MyBase.Columns("ValueLimit")
                Me.columnScoreCap = MyBase.Columns("ScoreCap")
                Me.columnEffectiveDate = MyBase.Columns("EffectiveDate")
                Me.columnEndDate = MyBase.Columns("EndDate")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Twelve columns are created in the order that AddAML_AlgoParamRow expects for its
                ' value array. MappingType.Element writes each value as a child element in XML.
                Me.columnAlgoParamID = New DataColumn("AlgoParamID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAlgoParamID)
                Me.columnqProductGroup = New DataColumn("qProductGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqProductGroup)
                Me.columnqBreachCode = New DataColumn("qBreachCode", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqBreachCode)
                Me.columnScore = New DataColumn("Score", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnScore)
                Me.columnLookbackMonths = New DataColumn("LookbackMonths", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLookbackMonths)
                Me.columnCountLimit = New DataColumn("CountLimit", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCountLimit)
                Me.columnValueLimit = New DataColumn("ValueLimit", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueLimit)
                Me.columnScoreCap = New DataColumn("ScoreCap", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnScoreCap)
                Me.columnEffectiveDate = New DataColumn("EffectiveDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEffectiveDate)
                Me.columnEndDate = New DataColumn("EndDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEndDate)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final true marks Constraint1 as the primary key on AlgoParamID, which
                ' Rows.Find and FindByAlgoParamID need.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnAlgoParamID}, true))
                ' A seed and step of -1 make local rows count down -1, -2, -3, so their IDs never
                ' clash with any zero or positive AlgoParamID already loaded into the table.
                Me.columnAlgoParamID.AutoIncrement = true
                Me.columnAlgoParamID.AutoIncrementSeed = -1
                Me.columnAlgoParamID.AutoIncrementStep = -1
                Me.columnAlgoParamID.AllowDBNull = false
                ' A ReadOnly column rejects assignment once the row is in the table, so
                ' AlgoParamID can only come from auto-increment or from loaded data.
                Me.columnAlgoParamID.ReadOnly = true
                Me.columnAlgoParamID.Unique = true
                ' Assigning a qProductGroup longer than 50 characters, for example 51, throws
                ' ArgumentException at assignment.
                Me.columnqProductGroup.AllowDBNull = false
                Me.columnqProductGroup.MaxLength = 50
                Me.columnqBreachCode.AllowDBNull = false
                Me.columnqBreachCode.MaxLength = 50
                ' Every column besides the key is also non-null, so a row from NewAML_AlgoParamRow
                ' needs all eleven values set before it is added, otherwise the add fails with
                ' NoNullAllowedException.
                Me.columnScore.AllowDBNull = false
                Me.columnLookbackMonths.AllowDBNull = false
                Me.columnCountLimit.AllowDBNull = false
                Me.columnValueLimit.AllowDBNull = false
                Me.columnScoreCap.AllowDBNull = false
                Me.columnEffectiveDate.AllowDBNull = false
                Me.columnEndDate.AllowDBNull = false
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewAML_AlgoParamRow() As AML_AlgoParamRow
                ' The row is detached; it joins the table only when passed to AddAML_AlgoParamRow.
                Return CType(Me.NewRow,AML_AlgoParamRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Each row the table creates, whether through NewRow, loading or merging, is an
                ' AML_AlgoParamRow built here, which the casts in the indexer, Find and the event
                ' overrides depend on.
                Return New AML_AlgoParamRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(AML_AlgoParamRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Each override calls the base method first, so handlers of the untyped DataTable
                ' events run before the matching typed event.
                MyBase.OnRowChanged(e)
                RaiseEvent AML_AlgoParamRowChanged(Me, New AML_AlgoParamRowChangeEvent(CType(e.Row,AML_AlgoParamRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Handlers of the Changing and Deleting events run before the change is applied,
                ' and an exception thrown from them propagates out of the edit that triggered it.
                MyBase.OnRowChanging(e)
                RaiseEvent AML_AlgoParamRowChanging(Me, New AML_AlgoParamRowChangeEvent(CType(e.Row,AML_AlgoParamRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent AML_AlgoParamRowDeleted(Me, New AML_AlgoParamRowChangeEvent(CType(e.Row,AML_AlgoParamRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent AML_AlgoParamRowDeleting(Me, New AML_AlgoParamRowChangeEvent(CType(e.Row,AML_AlgoParamRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveAML_AlgoParamRow(ByVal row As AML_AlgoParamRow)
                ' Rows.Remove takes the row out of the table at once instead of marking it
                ' Deleted, so the row leaves no deletion record in the table's changes; row.Delete
                ' keeps that record.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The returned type holds a sequence of a lax any element from the XML Schema
                ' namespace, optional and unbounded, followed by one required lax any element from
                ' the diffgram namespace.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh data set is made only to read its Namespace and its serializable schema.
                Dim ds As dsCALSAVOCompliance = New dsCALSAVOCompliance()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes let a reader of the schema tell
                ' which data set and table type the element stands for.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "AML_AlgoParamDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The data set schema is added only when the set holds no byte-identical schema
                ' for the same target namespace. This first check skips the comparison when that
                ' namespace is absent.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The data set schema is written to s1 once, and each candidate is written
                        ' to s2 after SetLength(0) clears it, so both streams hold full serialized
                        ' schemas.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are a cheap first filter; only candidates of the same
                            ' size are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' ReadByte advances both streams even on a mismatch. With two
                                ' 1200-byte schemas that differ at byte index 300, the loop stops
                                ' with s1.Position at 301, which is not the length, so the next
                                ' candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the schema
                                ' is already registered and is returned without adding a second
                                ' copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both streams on every exit, including the early return
                        ' from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the target namespace is not in the set or none of its schemas
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class AML_ProductGroupCalsavoDataTable
            Inherits TypedTableBase(Of AML_ProductGroupCalsavoRow)
            
            ''' <summary>
            ''' Like the fields of the first table, these cache the AML_ProductGroupCalsavo columns
            ''' for the typed accessors.
            ''' </summary>
            Private columnqProductGroup As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnSqlQuery As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Follows the same pattern as the first table: set the name, then bracket
                ' InitClass with BeginInit and EndInit.
                MyBase.New
                ' The table name must stay "AML_ProductGroupCalsavo", because the data set schema and
                ' the exchanged XML identify the table by it.
                Me.TableName = "AML_ProductGroupCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
        End Class
        
    End Class
    
End Namespace
