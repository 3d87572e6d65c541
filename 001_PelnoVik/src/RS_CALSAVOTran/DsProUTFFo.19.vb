' Defines two typed tables nested in the DsProUTFFo DataSet: the import-file table and the
' client-bank table's constructors and accessors. TrnImportFileDataTable builds eight string and
' date columns with non-null and length rules. It creates its rows as TrnImportFileRow through
' NewRow and re-raises the base row events as typed events that carry the cast row. Its column
' fields are set either by InitClass when the schema is first built or by InitVars when the
' columns already exist, as after Clone, so both must use the same column names.
' GetTypedTableSchema supplies the XML schema type for the table and registers the dataset schema
' in the caller's schema set. TrnClientBankDataTable sets its name and table-level settings in its
' constructors and exposes its columns, row count and rows by index.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOTran
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class TrnImportFileDataTable
            Inherits TypedTableBase(Of TrnImportFileRow)
            
            ''' <summary>
            ''' Typed events raised from the OnRow overrides below; handlers receive the row already
            ''' cast to TrnImportFileRow together with the DataRowAction from the base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnImportFileRowChanged As TrnImportFileRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a delete takes effect, while the row's current values can still be
            ''' read.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnImportFileRowDeleting As TrnImportFileRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after the row is marked Deleted, so handlers can no longer read its current
            ''' values without a DeletedRowInaccessibleException.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnImportFileRowDeleted As TrnImportFileRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddTrnImportFileRow(ByVal row As TrnImportFileRow)
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddTrnImportFileRow(ByVal ImportFileNo As String, ByVal ImportFileGroup As String, ByVal ImportFileType As String, ByVal ImportFileContent As String, ByVal Cre_ID As String, ByVal Ame_ID As String, ByVal DateCreate As Date, ByVal DateUpdate As String) As TrnImportFileRow
                Dim rowTrnImportFileRow As TrnImportFileRow = CType(Me.NewRow,TrnImportFileRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' ImportFileNo first and DateUpdate eighth. Reordering either side would put each
                ' value in the wrong column, or fail conversion when DateCreate, the DateTime
                ' column, receives text.
                Dim columnValuesArray() As Object = New Object() {ImportFileNo, ImportFileGroup, ImportFileType, ImportFileContent, Cre_ID, Ame_ID, DateCreate, DateUpdate}
                ' Assigning ItemArray applies each value to its column, so a string longer than
                ' its column's MaxLength (50 for ImportFileNo) makes this call fail rather than
                ' being truncated.
                rowTrnImportFileRow.ItemArray = columnValuesArray
                ' Only here does the row join the table and raise the changing and changed events
                ' with action Add.
                Me.Rows.Add(rowTrnImportFileRow)
                Return rowTrnImportFileRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As TrnImportFileDataTable = CType(MyBase.Clone,TrnImportFileDataTable)
                ' The copied columns are new objects, so InitVars rebinds the column fields by
                ' name to make them refer to the clone's own columns.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New TrnImportFileDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnImportFileNo = MyBase.Columns("ImportFileNo")
                Me.columnImportFileGroup = MyBase.Columns("ImportFileGroup")
                Me.columnImportFileType = MyBase.Columns("ImportFileType")
                Me.columnImportFileContent = MyBase.Columns("ImportFileContent")
                Me.columnCre_ID = MyBase.Columns("Cre_ID")
                Me.columnAme_ID = MyBase.Columns("Ame_ID")
                Me.columnDateCreate = MyBase.Columns("DateCreate")
                Me.columnDateUpdate = MyBase.Columns("DateUpdate")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child element in XML rather
                ' than an attribute; the Nothing argument means the column has no expression.
                Me.columnImportFileNo = New DataColumn("ImportFileNo", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImportFileNo)
                Me.columnImportFileGroup = New DataColumn("ImportFileGroup", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImportFileGroup)
                Me.columnImportFileType = New DataColumn("ImportFileType", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImportFileType)
                Me.columnImportFileContent = New DataColumn("ImportFileContent", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImportFileContent)
                Me.columnCre_ID = New DataColumn("Cre_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCre_ID)
                Me.columnAme_ID = New DataColumn("Ame_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnAme_ID)
                ' DateCreate is the only DateTime column; DateUpdate, added next, holds its value
                ' as text.
                Me.columnDateCreate = New DataColumn("DateCreate", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDateCreate)
                Me.columnDateUpdate = New DataColumn("DateUpdate", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDateUpdate)
                ' All eight columns reject DBNull, so a row needs a value in each before the table
                ' accepts it.
                Me.columnImportFileNo.AllowDBNull = false
                Me.columnImportFileNo.MaxLength = 50
                Me.columnImportFileGroup.AllowDBNull = false
                Me.columnImportFileGroup.MaxLength = 50
                Me.columnImportFileType.AllowDBNull = false
                Me.columnImportFileType.MaxLength = 50
                Me.columnImportFileContent.AllowDBNull = false
                ' This is Integer.MaxValue, so the content column has in effect no length limit,
                ' while the other string columns are capped at 50 characters.
                Me.columnImportFileContent.MaxLength = 2147483647
                Me.columnCre_ID.AllowDBNull = false
                Me.columnCre_ID.MaxLength = 50
                Me.columnAme_ID.AllowDBNull = false
                Me.columnAme_ID.MaxLength = 50
                ' DateCreate gets no MaxLength because it holds DateTime values, not text.
                Me.columnDateCreate.AllowDBNull = false
                Me.columnDateUpdate.AllowDBNull = false
                Me.columnDateUpdate.MaxLength = 50
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewTrnImportFileRow() As TrnImportFileRow
                Return CType(Me.NewRow,TrnImportFileRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Called by NewRow, so every row this table creates is a TrnImportFileRow, which
                ' the casts in the event overrides rely on.
                Return New TrnImportFileRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(TrnImportFileRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Base handling runs first, so handlers on the plain DataTable.RowChanged event
                ' fire before the typed event.
                MyBase.OnRowChanged(e)
                ' TrnImportFileRowChangedEvent is the event's backing delegate; testing it skips
                ' building the event arguments when no handler is attached.
                If (Not (Me.TrnImportFileRowChangedEvent) Is Nothing) Then
                    ' e.Action passes through unchanged, telling handlers whether the row was
                    ' added, changed, committed, rolled back or deleted.
                    RaiseEvent TrnImportFileRowChanged(Me, New TrnImportFileRowChangeEvent(CType(e.Row,TrnImportFileRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Fires before a change is applied; the typed event follows the base RowChanging
                ' handlers, in the same order as the other overrides.
                MyBase.OnRowChanging(e)
                If (Not (Me.TrnImportFileRowChangingEvent) Is Nothing) Then
                    RaiseEvent TrnImportFileRowChanging(Me, New TrnImportFileRowChangeEvent(CType(e.Row,TrnImportFileRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' At this point the row is marked Deleted, and e.Row is still that row, so
                ' handlers may inspect its state but not its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.TrnImportFileRowDeletedEvent) Is Nothing) Then
                    RaiseEvent TrnImportFileRowDeleted(Me, New TrnImportFileRowChangeEvent(CType(e.Row,TrnImportFileRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Runs before the delete takes effect, the last point at which handlers can read
                ' the row's current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.TrnImportFileRowDeletingEvent) Is Nothing) Then
                    RaiseEvent TrnImportFileRowDeleting(Me, New TrnImportFileRowChangeEvent(CType(e.Row,TrnImportFileRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveTrnImportFileRow(ByVal row As TrnImportFileRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset instance supplies the namespace and the serializable schema; its
                ' data is never used.
                Dim ds As DsProUTFFo = New DsProUTFFo()
                ' First particle: zero or more elements from the XML Schema namespace, for an
                ' inline schema, validated laxly.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue stands for an unbounded MaxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Second particle: the diffgram that carries the rows, required at least once.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes let a reader tie the XML to this dataset's namespace and to
                ' this table's type name.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "TrnImportFileDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A comparison is needed only when xs already holds schemas for the same target
                ' namespace; otherwise the dataset schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once; each candidate is then written
                        ' to s2 and compared with it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clearing s2 before each write keeps the bytes of a longer earlier
                            ' candidate from trailing into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length are not compared further;
                            ' only equal lengths are walked.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first unequal
                                ' byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match: the schema is taken as
                                ' already present, and type is returned without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no candidate matched or the namespace was absent. For example, a
                ' first call on an empty set adds the schema here, and a second call with the same
                ' set finds equal bytes and returns early.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class TrnClientBankDataTable
            Inherits TypedTableBase(Of TrnClientBankRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "TrnClientBank"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its DataSet, so otherwise this table keeps following the DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names, so two CultureInfo objects for the
                ' same culture name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied in every case.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Client_Bank_NoColumn() As DataColumn
                Get
                    Return Me.columnClient_Bank_No
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Client_CodeColumn() As DataColumn
                Get
                    Return Me.columnClient_Code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BranchColumn() As DataColumn
                Get
                    Return Me.columnBranch
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Bank_Acct_NoColumn() As DataColumn
                Get
                    Return Me.columnBank_Acct_No
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property FPX_Bank_CodeColumn() As DataColumn
                Get
                    Return Me.columnFPX_Bank_Code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Payment_Mode_CodeColumn() As DataColumn
                Get
                    Return Me.columnPayment_Mode_Code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Payment_Curr_CodeColumn() As DataColumn
                Get
                    Return Me.columnPayment_Curr_Code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property New_ICColumn() As DataColumn
                Get
                    Return Me.columnNew_IC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Old_ICColumn() As DataColumn
                Get
                    Return Me.columnOld_IC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EmailColumn() As DataColumn
                Get
                    Return Me.columnEmail
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MobileColumn() As DataColumn
                Get
                    Return Me.columnMobile
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Old_IC_typeColumn() As DataColumn
                Get
                    Return Me.columnOld_IC_type
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Client_Bank_Details_NoColumn() As DataColumn
                Get
                    Return Me.columnClient_Bank_Details_No
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Max_LimitColumn() As DataColumn
                Get
                    Return Me.columnMax_Limit
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Workflow_CodeColumn() As DataColumn
                Get
                    Return Me.columnWorkflow_Code
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Max_FrequencyColumn() As DataColumn
                Get
                    Return Me.columnMax_Frequency
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Frequency_TypeColumn() As DataColumn
                Get
                    Return Me.columnFrequency_Type
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Payment_NoColumn() As DataColumn
                Get
                    Return Me.columnPayment_No
                End Get
            End Property
            
            ''' <summary>
            ''' The Created_ and Updated_ column properties, three of each, follow the same pattern.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_ByColumn() As DataColumn
                Get
                    Return Me.columnCreated_By
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_AtColumn() As DataColumn
                Get
                    Return Me.columnCreated_At
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Created_IPColumn() As DataColumn
                Get
                    Return Me.columnCreated_IP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Updated_ByColumn() As DataColumn
                Get
                    Return Me.columnUpdated_By
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Updated_AtColumn() As DataColumn
                Get
                    Return Me.columnUpdated_At
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Updated_IPColumn() As DataColumn
                Get
                    Return Me.columnUpdated_IP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As TrnClientBankRow
                Get
                    Return CType(Me.Rows(index),TrnClientBankRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of RowChanging for this table; handlers receive the row as a
            ''' TrnClientBankRow together with its action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event TrnClientBankRowChanging As TrnClientBankRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
