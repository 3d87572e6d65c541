' Defines the in-memory table layouts and typed row plumbing for risk-profile questions and the
' selectable answers for each question, as nested tables of a typed DataSet. Each table's
' constructor or InitClass creates its columns in a fixed order and adds a unique primary-key
' constraint: qQuestionId for questions, and the pair qQuestionId plus qSelectionId for
' selections. Typed Add, Find, New and Remove methods cast to and from the row classes through
' NewRowFromBuilder. Row change and delete notifications go to the base DataTable first and are
' then re-raised as typed events only when handlers are attached. GetTypedTableSchema lets XML
' serialization describe a table as inline schema followed by diffgram content, and registers the
' dataset schema once per schema set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOTran
        Inherits DataSet
        
        Partial Public Class RiskProfileQuestionDataTable
            Inherits TypedTableBase(Of RiskProfileQuestionRow)
            
            ''' <summary>
            ''' Builds the question table's schema; the column order set here is the order any
            ''' positional ItemArray assignment fills, so reordering these Add calls shifts values
            ''' into different columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqQuestionId = New DataColumn("qQuestionId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqQuestionId)
                Me.columnQuestionDesc = New DataColumn("QuestionDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuestionDesc)
                Me.columnQuestionDesc2 = New DataColumn("QuestionDesc2", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuestionDesc2)
                Me.columnQuestionCategory = New DataColumn("QuestionCategory", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuestionCategory)
                Me.columnQuestionSequence = New DataColumn("QuestionSequence", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnQuestionSequence)
                Me.columneFormType = New DataColumn("eFormType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columneFormType)
                Me.columnInputType = New DataColumn("InputType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInputType)
                Me.columnGroupId = New DataColumn("GroupId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnGroupId)
                Me.columnIsCompulsory = New DataColumn("IsCompulsory", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIsCompulsory)
                Me.columnEnableByQuestion = New DataColumn("EnableByQuestion", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEnableByQuestion)
                Me.columnEnableIfParentSelection = New DataColumn("EnableIfParentSelection", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEnableIfParentSelection)
                ' Passing true makes this the primary key, so Rows.Find works on qQuestionId and
                ' adding a second row with an existing id throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqQuestionId}, true))
                ' With AllowDBNull false, adding a row whose value was never set fails, since a
                ' new row starts with DBNull in a column that has no default.
                Me.columnqQuestionId.AllowDBNull = false
                Me.columnqQuestionId.Unique = true
                Me.columnQuestionDesc.AllowDBNull = false
                ' Assigning a string longer than 2000 characters to this column throws instead of
                ' truncating.
                Me.columnQuestionDesc.MaxLength = 2000
                ' QuestionDesc2 keeps the default AllowDBNull of true, which makes it the only
                ' column in this table that may stay empty.
                Me.columnQuestionDesc2.MaxLength = 2000
                Me.columnQuestionCategory.AllowDBNull = false
                Me.columnQuestionCategory.MaxLength = 300
                Me.columnQuestionSequence.AllowDBNull = false
                Me.columneFormType.AllowDBNull = false
                Me.columneFormType.MaxLength = 30
                Me.columnInputType.AllowDBNull = false
                Me.columnInputType.MaxLength = 50
                Me.columnGroupId.AllowDBNull = false
                Me.columnIsCompulsory.AllowDBNull = false
                Me.columnEnableByQuestion.AllowDBNull = false
                Me.columnEnableIfParentSelection.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewRiskProfileQuestionRow() As RiskProfileQuestionRow
                Return CType(Me.NewRow,RiskProfileQuestionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New RiskProfileQuestionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(RiskProfileQuestionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so plain RowChanged subscribers see the change before
                ' the typed event fires.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the Event is Nothing until a handler is attached, so
                ' the typed event args are only built when someone listens.
                If (Not (Me.RiskProfileQuestionRowChangedEvent) Is Nothing) Then
                    RaiseEvent RiskProfileQuestionRowChanged(Me, New RiskProfileQuestionRowChangeEvent(CType(e.Row,RiskProfileQuestionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the value is committed; an exception thrown by a handler
                ' propagates to whoever made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.RiskProfileQuestionRowChangingEvent) Is Nothing) Then
                    RaiseEvent RiskProfileQuestionRowChanging(Me, New RiskProfileQuestionRowChangeEvent(CType(e.Row,RiskProfileQuestionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Deleted fires after the row has been marked deleted, so reading its current
                ' values from a handler raises an error; only original values remain readable.
                MyBase.OnRowDeleted(e)
                If (Not (Me.RiskProfileQuestionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent RiskProfileQuestionRowDeleted(Me, New RiskProfileQuestionRowChangeEvent(CType(e.Row,RiskProfileQuestionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires before the row is marked, so handlers here can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.RiskProfileQuestionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent RiskProfileQuestionRowDeleting(Me, New RiskProfileQuestionRowChangeEvent(CType(e.Row,RiskProfileQuestionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveRiskProfileQuestionRow(ByVal row As RiskProfileQuestionRow)
                ' Rows.Remove drops the row outright rather than marking it Deleted, so no pending
                ' delete remains for a later update to send to a data source; a row that is not in
                ' this table throws.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                ' A fresh dataset is created only to read its namespace and produce its schema.
                Dim ds As dsCALSAVOTran = New dsCALSAVOTran
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' Zero to unbounded elements from the XML Schema namespace allow any amount of
                ' inline schema before the data.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 requires the diffgram element that carries the row data and its
                ' change state.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' The fixed namespace and tableTypeName attributes let the reader match the XML
                ' back to this table class in this dataset.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "RiskProfileQuestionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only schemas sharing the dataset's target namespace are compared; if none share
                ' it, the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once to s1, and each existing candidate is
                        ' then written to s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate so bytes left from a longer
                            ' earlier schema cannot join the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Differing lengths rule a candidate out without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each test reads one byte from both streams; for two 100-byte
                                ' schemas that differ at the 40th byte, the loop stops with
                                ' s1.Position at 40, which is not 100, so that candidate is not
                                ' treated as present.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means the schema is treated as already
                                ' registered, and the table type is returned without calling
                                ' xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return from inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adding here registers the dataset schema so the namespace and tableTypeName
                ' attributes can be resolved.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class RiskProfileQuestion_SelectionDataTable
            Inherits TypedTableBase(Of RiskProfileQuestion_SelectionRow)
            
            ''' <summary>
            ''' Cached column references; InitClass sets them for a new table and InitVars looks
            ''' them up again by name after cloning or deserialization, so the names used there must
            ''' match the names in InitClass.
            ''' </summary>
            Private columnqQuestionId As DataColumn
            
            Private columnqSelectionId As DataColumn
            
            Private columnSelectionDesc As DataColumn
            
            Private columnScore As DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The name "RiskProfileQuestion_Selection" is the key under which the dataset and
                ' its XML refer to this table.
                MyBase.New
                Me.TableName = "RiskProfileQuestion_Selection"
                ' BeginInit and EndInit bracket the column and constraint setup so that the table
                ' completes its initialization in one step at EndInit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Builds no columns here, so the column fields stay Nothing until InitVars runs.
                MyBase.New
                Me.TableName = table.TableName
                ' Settings are copied only where the source table differs from its own dataset, so
                ' values it inherits keep following the dataset; the source table must belong to a
                ' DataSet or these reads fail.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data;
                ' InitVars then rebinds the cached fields to those restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qQuestionIdColumn() As DataColumn
                Get
                    ' Exposes the column object for use in expressions, sorting, binding or
                    ' building relations without a lookup by name.
                    Return Me.columnqQuestionId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSelectionIdColumn() As DataColumn
                Get
                    Return Me.columnqSelectionId
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property SelectionDescColumn() As DataColumn
                Get
                    Return Me.columnSelectionDesc
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ScoreColumn() As DataColumn
                Get
                    Return Me.columnScore
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Hidden from designers through Browsable(false); the value is the number of
                    ' rows in Rows, including rows marked Deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As RiskProfileQuestion_SelectionRow
                Get
                    ' Indexes Rows by position and casts; an index outside 0 to Count minus 1
                    ' throws.
                    Return CType(Me.Rows(index),RiskProfileQuestion_SelectionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised by the OnRow overrides below with
            ''' the row already cast.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event RiskProfileQuestion_SelectionRowChanging As RiskProfileQuestion_SelectionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event RiskProfileQuestion_SelectionRowChanged As RiskProfileQuestion_SelectionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event RiskProfileQuestion_SelectionRowDeleting As RiskProfileQuestion_SelectionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event RiskProfileQuestion_SelectionRowDeleted As RiskProfileQuestion_SelectionRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddRiskProfileQuestion_SelectionRow(ByVal row As RiskProfileQuestion_SelectionRow)
                ' The row must come from this table's NewRiskProfileQuestion_SelectionRow; a row
                ' already in a table is rejected, and the key and null rules are checked at this
                ' Add.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddRiskProfileQuestion_SelectionRow(ByVal qQuestionId As Integer, ByVal qSelectionId As Integer, ByVal SelectionDesc As String, ByVal Score As Integer) As RiskProfileQuestion_SelectionRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
                Dim rowRiskProfileQuestion_SelectionRow As RiskProfileQuestion_SelectionRow = CType(Me.NewRow,RiskProfileQuestion_SelectionRow)
                ' Values are placed by position in InitClass column order; for example (5, 2,
                ' "Yes", 10) gives qQuestionId 5, qSelectionId 2, SelectionDesc "Yes" and Score
                ' 10.
                Dim columnValuesArray() As Object = New Object() {qQuestionId, qSelectionId, SelectionDesc, Score}
                rowRiskProfileQuestion_SelectionRow.ItemArray = columnValuesArray
                ' If the pair (5, 2) already exists, Rows.Add throws a ConstraintException and the
                ' new row is not added.
                Me.Rows.Add(rowRiskProfileQuestion_SelectionRow)
                Return rowRiskProfileQuestion_SelectionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqQuestionIdqSelectionId(ByVal qQuestionId As Integer, ByVal qSelectionId As Integer) As RiskProfileQuestion_SelectionRow
                ' Key values must be given in constraint order, question id first, then selection
                ' id; Find returns Nothing when no row has that pair.
                Return CType(Me.Rows.Find(New Object() {qQuestionId, qSelectionId}),RiskProfileQuestion_SelectionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without rows into an instance made by
                ' CreateInstance, so the cast to this table type holds.
                Dim cln As RiskProfileQuestion_SelectionDataTable = CType(MyBase.Clone,RiskProfileQuestion_SelectionDataTable)
                ' Rebinds the cached column fields to the copy's own columns so that the clone's
                ' properties do not point at this table's columns.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base operations such as Clone and Copy produce this typed class rather than
                ' a plain DataTable.
                Return New RiskProfileQuestion_SelectionDataTable
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by name, and a missing column leaves its field Nothing instead of
                ' raising an error.
                Me.columnqQuestionId = MyBase.Columns("qQuestionId")
                Me.columnqSelectionId = MyBase.Columns("qSelectionId")
                Me.columnSelectionDesc = MyBase.Columns("SelectionDesc")
                Me.columnScore = MyBase.Columns("Score")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Column order here fixes the positional order used by ItemArray in
                ' AddRiskProfileQuestion_SelectionRow.
                Me.columnqQuestionId = New DataColumn("qQuestionId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqQuestionId)
                Me.columnqSelectionId = New DataColumn("qSelectionId", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqSelectionId)
                Me.columnSelectionDesc = New DataColumn("SelectionDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSelectionDesc)
                Me.columnScore = New DataColumn("Score", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnScore)
                ' The composite primary key allows one question id to have many selection ids
                ' while each pair appears at most once.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqQuestionId, Me.columnqSelectionId}, true))
                Me.columnqQuestionId.AllowDBNull = false
                Me.columnqSelectionId.AllowDBNull = false
                Me.columnSelectionDesc.AllowDBNull = false
                ' SelectionDesc is required and limited to 2000 characters, the same limit as
                ' QuestionDesc.
                Me.columnSelectionDesc.MaxLength = 2000
                Me.columnScore.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewRiskProfileQuestion_SelectionRow() As RiskProfileQuestion_SelectionRow
                ' All four columns disallow nulls, so each must be set on the returned detached
                ' row before it is added.
                Return CType(Me.NewRow,RiskProfileQuestion_SelectionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New RiskProfileQuestion_SelectionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(RiskProfileQuestion_SelectionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' As with the question table, the base event goes first, and the typed event is
                ' raised only when handlers are attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.RiskProfileQuestion_SelectionRowChangedEvent) Is Nothing) Then
                    RaiseEvent RiskProfileQuestion_SelectionRowChanged(Me, New RiskProfileQuestion_SelectionRowChangeEvent(CType(e.Row,RiskProfileQuestion_SelectionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed, so handlers see the proposed values and the
                ' action taking place through the typed event args.
                MyBase.OnRowChanging(e)
                If (Not (Me.RiskProfileQuestion_SelectionRowChangingEvent) Is Nothing) Then
                    RaiseEvent RiskProfileQuestion_SelectionRowChanging(Me, New RiskProfileQuestion_SelectionRowChangeEvent(CType(e.Row,RiskProfileQuestion_SelectionRow), e.Action))
                End If
            End Sub
            
        End Class
        
    End Class
    
End Namespace
