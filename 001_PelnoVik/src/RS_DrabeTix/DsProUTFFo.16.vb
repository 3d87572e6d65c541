' Defines typed tables nested in the DsProUTFFo dataset: one holding a single read-only Msg
' string, and one with seven columns keyed by qUTFTrnID. InitClass creates a table's columns from
' scratch. InitVars instead looks up columns that already exist, after cloning or deserialization,
' and stores them in cached fields so the typed accessors and Add overloads use the instance's own
' columns. Rows come from NewRow, which these tables route to their typed row classes; they are
' filled by position through ItemArray and then added to Rows, where column limits and constraints
' are enforced. Row events from the base table are re-raised as typed events. A shared schema
' method gives XML serialization a wrapper type and adds the dataset schema to the schema set
' unless a matching one is already there.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_DrabeTix
    
    Partial Public Class DsProUTFFo
        Inherits DataSet
        
        Partial Public Class spAutoCreateMaturedFundOPOrderDataTable
            Inherits TypedTableBase(Of spAutoCreateMaturedFundOPOrderRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the base table has handled the deletion, carrying the
            ''' row cast to the typed row class.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spAutoCreateMaturedFundOPOrderRowDeleted As spAutoCreateMaturedFundOPOrderRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row that has already been built; Rows.Add throws if the row already
            ''' belongs to a table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspAutoCreateMaturedFundOPOrderRow(ByVal row As spAutoCreateMaturedFundOPOrderRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates a detached row with NewRow, sets its columns through ItemArray, then
            ''' attaches it. The array must list values in column order; Msg is the only column
            ''' here, so a one-element array fills the whole row. A Msg longer than the column's
            ''' 45-character limit is rejected with an exception instead of being stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspAutoCreateMaturedFundOPOrderRow(ByVal Msg As String) As spAutoCreateMaturedFundOPOrderRow
                Dim rowspAutoCreateMaturedFundOPOrderRow As spAutoCreateMaturedFundOPOrderRow = CType(Me.NewRow,spAutoCreateMaturedFundOPOrderRow)
                Dim columnValuesArray() As Object = New Object() {Msg}
                rowspAutoCreateMaturedFundOPOrderRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspAutoCreateMaturedFundOPOrderRow)
                Return rowspAutoCreateMaturedFundOPOrderRow
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a fresh instance obtained from CreateInstance.
            ''' InitVars then points this class's cached column fields at the copy's own columns, so
            ''' typed access on the clone does not use Nothing or another instance's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As spAutoCreateMaturedFundOPOrderDataTable = CType(MyBase.Clone,spAutoCreateMaturedFundOPOrderDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base operations such as Clone create an instance of this typed class rather
            ''' than a plain DataTable, which the CType in Clone depends on.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spAutoCreateMaturedFundOPOrderDataTable()
            End Function
            
            ''' <summary>
            ''' Finds columns by name in the existing collection instead of creating them. If no
            ''' column named Msg exists, the indexer returns Nothing and the field is left Nothing
            ''' rather than raising an error.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMsg = MyBase.Columns("Msg")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnMsg = New DataColumn("Msg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnMsg.ReadOnly = true
                Me.columnMsg.MaxLength = 45
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row; it only joins the table once it is passed to
            ''' AddspAutoCreateMaturedFundOPOrderRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspAutoCreateMaturedFundOPOrderRow() As spAutoCreateMaturedFundOPOrderRow
                Return CType(Me.NewRow,spAutoCreateMaturedFundOPOrderRow)
            End Function
            
            ''' <summary>
            ''' NewRow calls this to construct each row, which is why casting NewRow's result to the
            ''' typed row class succeeds in this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New spAutoCreateMaturedFundOPOrderRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class as the table's row type, matching the rows that
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(spAutoCreateMaturedFundOPOrderRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first so plain RowChanged handlers run, then raises the typed event
            ''' with the same action. The cast relies on rows being of the typed class, which
            ''' NewRowFromBuilder ensures.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent spAutoCreateMaturedFundOPOrderRowChanged(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Uses the same order for the changing phase: base handlers, then the typed event,
            ''' both before the change is committed, so an exception from a handler stops the
            ''' change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent spAutoCreateMaturedFundOPOrderRowChanging(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent spAutoCreateMaturedFundOPOrderRowDeleted(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raised before the row is marked deleted, so typed handlers can still read its
            ''' current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent spAutoCreateMaturedFundOPOrderRowDeleting(Me, New spAutoCreateMaturedFundOPOrderRowChangeEvent(CType(e.Row,spAutoCreateMaturedFundOPOrderRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts that change immediately, so the row leaves
            ''' the table instead of staying behind as a Deleted row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespAutoCreateMaturedFundOPOrderRow(ByVal row As spAutoCreateMaturedFundOPOrderRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type that XML serialization uses for this table. It is a sequence
            ''' that accepts any number of XML Schema elements, zero or more, followed by at least
            ''' one DiffGram element, both processed laxly. Fixed namespace and tableTypeName
            ''' attributes identify the dataset namespace and this table class. The method also
            ''' makes sure the dataset's own schema is in xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProUTFFo = New DsProUTFFo()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spAutoCreateMaturedFundOPOrderDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The schema comes from a newly constructed dataset, so it reflects only the
                ' declared structure and not any loaded data.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the dataset's target namespace, each one is
                ' written to s2 and compared with the dataset schema written to s1; a match
                ' returns early so the same schema is not added twice. For example, if s1 holds
                ' 1200 bytes and a candidate writes 1180, the lengths differ and that candidate is
                ' skipped without scanning.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncates s2 and resets it to position zero so each candidate is
                            ' written fresh; otherwise bytes from the previous candidate would
                            ' remain and the lengths would not line up.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound because writing left them positioned at
                                ' their ends.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The condition does the work: on each pass it reads one byte from
                                ' each stream while s1 still has data and the two bytes agree, so
                                ' the loop body is empty.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the scan reaches the end of s1, the candidate is treated as
                                ' a match and the type is returned without adding dsSchema; the
                                ' Finally block still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no candidate matched, so the dataset
                ' schema is added to xs before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spUTFExecuteModuleDataTable
            Inherits TypedTableBase(Of spUTFExecuteModuleRow)
            
            ''' <summary>
            ''' Cached column references, set by InitClass when the table builds its own columns and
            ''' by InitVars when the columns already exist. The typed properties return these fields
            ''' directly.
            ''' </summary>
            Private columnqUTFTrnID As DataColumn
            
            Private columnqUploadID As DataColumn
            
            Private columnMsg As DataColumn
            
            Private columnErrMsg As DataColumn
            
            Private columnPassFlag As DataColumn
            
            Private columnqMasterID As DataColumn
            
            Private columnqEventID As DataColumn
            
            ''' <summary>
            ''' Creates an empty table named spUTFExecuteModule and builds its columns and key
            ''' between BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spUTFExecuteModule"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but creates no columns.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ''' dataset's, so matching values keep following the dataset. table must belong to a
            ''' DataSet, because table.DataSet is read without a null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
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
                ' The base restores columns from the serialized data, and InitVars then binds the
                ' cached fields to them; without this step the column properties would return
                ' Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUTFTrnIDColumn() As DataColumn
                Get
                    Return Me.columnqUTFTrnID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qUploadIDColumn() As DataColumn
                Get
                    Return Me.columnqUploadID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MsgColumn() As DataColumn
                Get
                    Return Me.columnMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ErrMsgColumn() As DataColumn
                Get
                    Return Me.columnErrMsg
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PassFlagColumn() As DataColumn
                Get
                    Return Me.columnPassFlag
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qMasterIDColumn() As DataColumn
                Get
                    Return Me.columnqMasterID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qEventIDColumn() As DataColumn
                Get
                    Return Me.columnqEventID
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not yet
            ''' been accepted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Returns the row at a zero-based position in Rows; an index outside 0 to Count-1
            ''' causes the collection to throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spUTFExecuteModuleRow
                Get
                    Return CType(Me.Rows(index),spUTFExecuteModuleRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the table's row events; their handlers receive the row as
            ''' spUTFExecuteModuleRow along with the action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFExecuteModuleRowChanging As spUTFExecuteModuleRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFExecuteModuleRowChanged As spUTFExecuteModuleRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFExecuteModuleRowDeleting As spUTFExecuteModuleRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spUTFExecuteModuleRowDeleted As spUTFExecuteModuleRowChangeEventHandler
            
            ''' <summary>
            ''' Rows.Add enforces the key on qUTFTrnID, so a row whose qUTFTrnID is null or already
            ''' present is rejected.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspUTFExecuteModuleRow(ByVal row As spUTFExecuteModuleRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values must follow the column order from InitClass: qUTFTrnID, qUploadID, Msg,
            ''' ErrMsg, PassFlag, qMasterID, qEventID. For example, passing "A1" as qUTFTrnID when a
            ''' row with "A1" already exists makes Rows.Add throw a ConstraintException, and the new
            ''' row stays detached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspUTFExecuteModuleRow(ByVal qUTFTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String, ByVal qEventID As String) As spUTFExecuteModuleRow
                Dim rowspUTFExecuteModuleRow As spUTFExecuteModuleRow = CType(Me.NewRow,spUTFExecuteModuleRow)
                Dim columnValuesArray() As Object = New Object() {qUTFTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID, qEventID}
                rowspUTFExecuteModuleRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowspUTFExecuteModuleRow)
                Return rowspUTFExecuteModuleRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqUTFTrnID(ByVal qUTFTrnID As String) As spUTFExecuteModuleRow
                ' Rows.Find searches on the primary key set up by Constraint1 and returns Nothing
                ' when no row has that qUTFTrnID; string matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qUTFTrnID}),spUTFExecuteModuleRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Rebinds the clone's cached fields to its own columns, just as the single-column
                ' table does.
                Dim cln As spUTFExecuteModuleDataTable = CType(MyBase.Clone,spUTFExecuteModuleDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New spUTFExecuteModuleDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Rebinds each field by column name; a name missing from the collection leaves its
                ' field Nothing.
                Me.columnqUTFTrnID = MyBase.Columns("qUTFTrnID")
                Me.columnqUploadID = MyBase.Columns("qUploadID")
                Me.columnMsg = MyBase.Columns("Msg")
                Me.columnErrMsg = MyBase.Columns("ErrMsg")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
                Me.columnqEventID = MyBase.Columns("qEventID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the order the Add overload's value array depends on, so
                ' reordering these lines changes which value lands in which column.
                Me.columnqUTFTrnID = New DataColumn("qUTFTrnID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUTFTrnID)
                Me.columnqUploadID = New DataColumn("qUploadID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New DataColumn("Msg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New DataColumn("ErrMsg", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                ' PassFlag is the only non-string column; it is Int32, which matches the Integer
                ' parameter of the Add overload.
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                Me.columnqEventID = New DataColumn("qEventID", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqEventID)
                ' The final True makes qUTFTrnID the table's primary key, which Rows.Find in
                ' FindByqUTFTrnID requires.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqUTFTrnID}, true))
                ' As the key column, qUTFTrnID rejects null values and duplicates.
                Me.columnqUTFTrnID.AllowDBNull = false
                Me.columnqUTFTrnID.Unique = true
                ' A qUTFTrnID of up to 19 characters is accepted; a 20-character value is
                ' rejected.
                Me.columnqUTFTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' 2147483647 is Integer.MaxValue, so Msg and ErrMsg have no practical length
                ' limit, while qUploadID stops at 50 characters and the two ID columns below stop
                ' at 1000.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 1000
                Me.columnqEventID.MaxLength = 1000
            End Sub
            
        End Class
        
    End Class
    
End Namespace
