' Defines a typed table whose rows hold a string key qTempTrnID, upload and master identifiers,
' message and error text, and an integer PassFlag, and begins a second typed table with the same
' column accessors. A table gets its columns in one of two ways: the public constructor creates
' them in InitClass between BeginInit and EndInit, while the serialization constructor and Clone
' find existing columns by name in InitVars. Rows come from NewRow, which the NewRowFromBuilder
' override makes into the typed row class; they are then added, found by the qTempTrnID primary
' key, or removed. Base row change and delete notifications are re-raised as typed events. For XML
' serialization, GetTypedTableSchema describes the table and adds the containing dataset's schema
' to the caller's schema set unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Data

Namespace RS_WelneRio
    
    Partial Public Class DsProGenBo
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class spFOAAATrnProcessRSPDataTable
            Inherits TypedTableBase(Of spFOAAATrnProcessRSPRow)
            
            ''' <summary>
            ''' Cached column references used by the typed accessors and row code; InitClass creates
            ''' them for a new table and InitVars rebinds them by name after deserialization or
            ''' cloning, and until one of these runs each is Nothing.
            ''' </summary>
            Private columnqTempTrnID As DataColumn
            
            Private columnqUploadID As DataColumn
            
            Private columnMsg As DataColumn
            
            Private columnErrMsg As DataColumn
            
            Private columnPassFlag As DataColumn
            
            Private columnqMasterID As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' Column creation is wrapped in BeginInit/EndInit so the table is in its
                ' initializing state while columns and the key constraint are added.
                MyBase.New
                Me.TableName = "spFOAAATrnProcessRSP"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Builds a table that shares the source table's naming settings but creates no
                ' columns here, so the column fields stay Nothing unless InitVars runs later.
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source differs from
                ' its DataSet, so values the source merely inherited stay inherited here; a source
                ' with no DataSet throws NullReferenceException on these reads.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from the serialized data, and InitVars
                ' must follow so the column properties stop returning Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As DataColumn
                Get
                    ' Returns the key column, whose rules (not null, unique, at most 19
                    ' characters) InitClass sets.
                    Return Me.columnqTempTrnID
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Browsable(false) hides this count from designer property grids; it equals
                    ' Rows.Count, including rows marked Deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As spFOAAATrnProcessRSPRow
                Get
                    ' The cast holds because NewRowFromBuilder makes every row of this table the
                    ' typed row class; an index outside 0 to Count - 1 makes Rows throw.
                    Return CType(Me.Rows(index),spFOAAATrnProcessRSPRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base table's own RowChanging handlers have run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRSPRowChanging As spFOAAATrnProcessRSPRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRSPRowChanged As spFOAAATrnProcessRSPRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRSPRowDeleting As spFOAAATrnProcessRSPRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event spFOAAATrnProcessRSPRowDeleted As spFOAAATrnProcessRSPRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddspFOAAATrnProcessRSPRow(ByVal row As spFOAAATrnProcessRSPRow)
                ' The row must be detached and made by this table; a qTempTrnID already present or
                ' Nothing breaks the key constraint and Rows.Add throws.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddspFOAAATrnProcessRSPRow(ByVal qTempTrnID As String, ByVal qUploadID As String, ByVal Msg As String, ByVal ErrMsg As String, ByVal PassFlag As Integer, ByVal qMasterID As String) As spFOAAATrnProcessRSPRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always
                ' succeeds here.
                Dim rowspFOAAATrnProcessRSPRow As spFOAAATrnProcessRSPRow = CType(Me.NewRow,spFOAAATrnProcessRSPRow)
                ' Values are placed by position, so this order must match the column order in
                ' InitClass; for example ("T1", "U7", "ok", Nothing, 1, "M3") puts 1 in PassFlag
                ' and leaves ErrMsg null.
                Dim columnValuesArray() As Object = New Object() {qTempTrnID, qUploadID, Msg, ErrMsg, PassFlag, qMasterID}
                ' Setting ItemArray checks each value against its column, so a 20-character
                ' qTempTrnID exceeds MaxLength 19 and throws before the row is added.
                rowspFOAAATrnProcessRSPRow.ItemArray = columnValuesArray
                ' Adding is where the unique key is checked; a second row with qTempTrnID "T1"
                ' throws ConstraintException and nothing is added.
                Me.Rows.Add(rowspFOAAATrnProcessRSPRow)
                Return rowspFOAAATrnProcessRSPRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqTempTrnID(ByVal qTempTrnID As String) As spFOAAATrnProcessRSPRow
                ' Rows.Find searches the primary key that InitClass sets on qTempTrnID and returns
                ' Nothing when no row matches.
                Return CType(Me.Rows.Find(New Object() {qTempTrnID}),spFOAAATrnProcessRSPRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema through CreateInstance, but the cached column
                ' fields of the new instance may not point at the columns it ends up holding, so
                ' InitVars rebinds them by name.
                Dim cln As spFOAAATrnProcessRSPDataTable = CType(MyBase.Clone,spFOAAATrnProcessRSPDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Lets base methods such as Clone and Copy create instances of this typed table.
                Return New spFOAAATrnProcessRSPDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name, so renaming a column in InitClass without changing
                ' the matching string here leaves the field Nothing.
                Me.columnqTempTrnID = MyBase.Columns("qTempTrnID")
                Me.columnqUploadID = MyBase.Columns("qUploadID")
                Me.columnMsg = MyBase.Columns("Msg")
                Me.columnErrMsg = MyBase.Columns("ErrMsg")
                Me.columnPassFlag = MyBase.Columns("PassFlag")
                Me.columnqMasterID = MyBase.Columns("qMasterID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in this order, which fixes the positions used by ItemArray in
                ' AddspFOAAATrnProcessRSPRow.
                Me.columnqTempTrnID = New DataColumn("qTempTrnID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqTempTrnID)
                Me.columnqUploadID = New DataColumn("qUploadID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqUploadID)
                Me.columnMsg = New DataColumn("Msg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMsg)
                Me.columnErrMsg = New DataColumn("ErrMsg", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnErrMsg)
                ' PassFlag is an Integer column; MaxLength applies only to string columns, so none
                ' is set for it.
                Me.columnPassFlag = New DataColumn("PassFlag", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPassFlag)
                Me.columnqMasterID = New DataColumn("qMasterID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqMasterID)
                ' The True argument makes this constraint the table's primary key, which
                ' FindByqTempTrnID depends on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqTempTrnID}, true))
                ' These repeat what the primary key already implies: a null or duplicate
                ' qTempTrnID is rejected.
                Me.columnqTempTrnID.AllowDBNull = false
                Me.columnqTempTrnID.Unique = true
                ' String length limits are enforced when values are set: qTempTrnID 19, qUploadID
                ' 50, qMasterID 1000 characters.
                Me.columnqTempTrnID.MaxLength = 19
                Me.columnqUploadID.MaxLength = 50
                ' Integer.MaxValue, so message and error text have no practical length limit.
                Me.columnMsg.MaxLength = 2147483647
                Me.columnErrMsg.MaxLength = 2147483647
                Me.columnqMasterID.MaxLength = 1000
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewspFOAAATrnProcessRSPRow() As spFOAAATrnProcessRSPRow
                ' The new row is detached and does not count in Count until it is passed to
                ' AddspFOAAATrnProcessRSPRow; its qTempTrnID must be set first or the add is
                ' rejected.
                Return CType(Me.NewRow,spFOAAATrnProcessRSPRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' This override is what makes NewRow, and so every row of this table, the typed
                ' row class.
                Return New spFOAAATrnProcessRSPRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base table which row type it holds, used when it builds row arrays.
                Return GetType(spFOAAATrnProcessRSPRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so DataTable-level RowChanged listeners see the
                ' change before typed listeners.
                MyBase.OnRowChanged(e)
                ' The hidden backing field of the event is Nothing when no handler is attached, in
                ' which case the typed event argument is not built at all.
                If (Not (Me.spFOAAATrnProcessRSPRowChangedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRSPRowChanged(Me, New spFOAAATrnProcessRSPRowChangeEvent(CType(e.Row,spFOAAATrnProcessRSPRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before a change is committed; a handler that throws cancels the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.spFOAAATrnProcessRSPRowChangingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRSPRowChanging(Me, New spFOAAATrnProcessRSPRowChangeEvent(CType(e.Row,spFOAAATrnProcessRSPRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.spFOAAATrnProcessRSPRowDeletedEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRSPRowDeleted(Me, New spFOAAATrnProcessRSPRowChangeEvent(CType(e.Row,spFOAAATrnProcessRSPRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires before the row is marked Deleted, so its current values are still readable
                ' in handlers.
                MyBase.OnRowDeleting(e)
                If (Not (Me.spFOAAATrnProcessRSPRowDeletingEvent) Is Nothing) Then
                    RaiseEvent spFOAAATrnProcessRSPRowDeleting(Me, New spFOAAATrnProcessRSPRowChangeEvent(CType(e.Row,spFOAAATrnProcessRSPRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemovespFOAAATrnProcessRSPRow(ByVal row As spFOAAATrnProcessRSPRow)
                ' Rows.Remove takes the row out of the collection completely rather than leaving
                ' it marked Deleted, so a later database update sees no delete for it; the
                ' deleting and deleted events still fire.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                ' Builds a schema type for the table: a sequence of any XML Schema element (zero
                ' to unbounded) followed by one element from the DataSet diffgram namespace, with
                ' content processed leniently.
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence()
                ' A fresh dataset is made only to read its namespace and serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset namespace and the table type name, so a
                ' reader can tell which typed table the XML carries.
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "spFOAAATrnProcessRSPDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset's schema is added to the caller's set at the end unless a
                ' byte-identical schema with the same target namespace is already there, which
                ' keeps repeated calls from registering it twice.
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream()
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream()
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' Both schemas are written to memory streams so they can be compared byte
                        ' by byte.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is truncated before each
                            ' write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Different lengths rule out a match at once; with equal lengths both
                            ' streams are rewound and read together until a byte differs or s1 is
                            ' used up.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte compared equal, so the
                                ' existing schema is kept and the type is returned without adding
                                ' dsSchema; the Finally block still closes both streams.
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
                ' Reached when the namespace is absent or no schema under it matched; an
                ' XmlSchemaSet can hold several schemas with one target namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class spFOAAATrnProcessRSPBatchDataTable
            Inherits TypedTableBase(Of spFOAAATrnProcessRSPBatchRow)
            
            ''' <summary>
            ''' Follows the same construction order as the first table: set the name, then create
            ''' columns in InitClass between BeginInit and EndInit.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "spFOAAATrnProcessRSPBatch"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' As in the first table, naming settings are copied only where the source differs from
            ''' its DataSet, no columns are created here, and a source without a DataSet throws.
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
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' InitVars must run after the base restores the columns so the column fields are
                ' bound.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTempTrnIDColumn() As DataColumn
                Get
                    ' Returns whatever column reference the field holds at the time, Nothing if it
                    ' has not been bound yet.
                    Return Me.columnqTempTrnID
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every row in Rows, as in the first table, including rows marked
                    ' Deleted but not yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            
            
            
            
        End Class
        
    End Class
    
End Namespace
