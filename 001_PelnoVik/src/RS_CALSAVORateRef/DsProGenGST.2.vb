' Defines strongly typed DataTable classes nested inside the DsProGenGST DataSet: a payment record
' type table whose rows are found by the unique qPmtRecType key, and a payment type table with
' debit and credit GL code columns. Each table builds its columns and rules in InitClass, keeps
' column references in fields that InitVars reads back by name after cloning or deserialization,
' and casts every row it hands out to its own row class. Base row events are passed on as typed
' events carrying the typed row and the DataRowAction. GetTypedTableSchema describes a table for
' XML serialization and adds the DataSet schema to the caller's schema set unless a byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class DsProGenGST
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        Partial Public Class BoAAAGSTPmtRecTypeCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGSTPmtRecTypeCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base class has finished with a change, so
            ''' handlers see the row's new values as a typed row rather than a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtRecTypeCalsavoRowChanged As BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting before the row is marked deleted, so handlers can still
            ''' read its current values.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtRecTypeCalsavoRowDeleting As BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised after the row is marked deleted; reading its current column values then
            ''' throws, so a handler that needs the data must ask for the Original row version.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtRecTypeCalsavoRowDeleted As BoAAAGSTPmtRecTypeCalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAGSTPmtRecTypeCalsavoRow(ByVal row As BoAAAGSTPmtRecTypeCalsavoRow)
                ' The row must come from NewBoAAAGSTPmtRecTypeCalsavoRow on this table. A row that
                ' already belongs to a table cannot be added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAGSTPmtRecTypeCalsavoRow(ByVal qPmtRecType As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAGSTPmtRecTypeCalsavoRow
                Dim rowBoAAAGSTPmtRecTypeCalsavoRow As BoAAAGSTPmtRecTypeCalsavoRow = CType(Me.NewRow,BoAAAGSTPmtRecTypeCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qPmtRecType, Description, KeyInDate, KeyInBy}
                ' ItemArray writes all four values in column order; a string longer than that
                ' column's MaxLength is rejected at this point.
                rowBoAAAGSTPmtRecTypeCalsavoRow.ItemArray = columnValuesArray
                ' Adding enforces the table's rules: a second row with the same qPmtRecType raises
                ' a ConstraintException, a null in a required column raises
                ' NoNullAllowedException, and in both cases the row is not added.
                Me.Rows.Add(rowBoAAAGSTPmtRecTypeCalsavoRow)
                Return rowBoAAAGSTPmtRecTypeCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqPmtRecType(ByVal qPmtRecType As String) As BoAAAGSTPmtRecTypeCalsavoRow
                Return CType(Me.Rows.Find(New Object() {qPmtRecType}),BoAAAGSTPmtRecTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As BoAAAGSTPmtRecTypeCalsavoDataTable = CType(MyBase.Clone,BoAAAGSTPmtRecTypeCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Gives the base Clone and copy operations the concrete class to build, which is
                ' why the cast in Clone succeeds.
                Return New BoAAAGSTPmtRecTypeCalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqPmtRecType = MyBase.Columns("qPmtRecType")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqPmtRecType = New DataColumn("qPmtRecType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqPmtRecType)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The third argument True makes Constraint1 the primary key, and FindByqPmtRecType
                ' searches this key through Rows.Find.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqPmtRecType}, true))
                Me.columnqPmtRecType.AllowDBNull = false
                Me.columnqPmtRecType.Unique = true
                ' Keys hold at most five characters; assigning a six-character string to
                ' qPmtRecType throws instead of truncating it.
                Me.columnqPmtRecType.MaxLength = 5
                ' Description, KeyInDate and KeyInBy are all required too, so a row missing any of
                ' them fails when it is added.
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAGSTPmtRecTypeCalsavoRow() As BoAAAGSTPmtRecTypeCalsavoRow
                Return CType(Me.NewRow,BoAAAGSTPmtRecTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row in this table is created here, so the casts to
                ' BoAAAGSTPmtRecTypeCalsavoRow elsewhere always succeed.
                Return New BoAAAGSTPmtRecTypeCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoAAAGSTPmtRecTypeCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.BoAAAGSTPmtRecTypeCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTPmtRecTypeCalsavoRowChanged(Me, New BoAAAGSTPmtRecTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtRecTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAGSTPmtRecTypeCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTPmtRecTypeCalsavoRowChanging(Me, New BoAAAGSTPmtRecTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtRecTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAGSTPmtRecTypeCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTPmtRecTypeCalsavoRowDeleted(Me, New BoAAAGSTPmtRecTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtRecTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAGSTPmtRecTypeCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGSTPmtRecTypeCalsavoRowDeleting(Me, New BoAAAGSTPmtRecTypeCalsavoRowChangeEvent(CType(e.Row,BoAAAGSTPmtRecTypeCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAGSTPmtRecTypeCalsavoRow(ByVal row As BoAAAGSTPmtRecTypeCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As DsProGenGST = New DsProGenGST()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how the schema object model writes unbounded, so any number
                ' of schema elements, including none, may appear.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one diffgram element is required.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAGSTPmtRecTypeCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The complex type above describes columns only through wildcards, so the full
                ' DataSet schema, which does describe them, has to be in the schema set too.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the set already holds schemas for this target namespace, for example
                ' because another table of the same DataSet was described first, each one is
                ' compared byte for byte with the DataSet schema. An exact match returns without
                ' adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reused for every candidate, so it is emptied before each
                            ' write; otherwise bytes from the previous schema would remain and
                            ' break the length check.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot match, so only candidates of
                            ' equal length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass until the bytes differ
                                ' or s1 runs out. The body is empty because the reads in the
                                ' condition do the work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. Example: two
                                ' identical 1200-byte schemas leave Position at 1200 and return; a
                                ' difference at index 40 stops the loop at Position 41, and the
                                ' search moves on to the next schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' buffers are closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no stored schema matched exactly, so
                ' the DataSet schema is added to the set before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class BoAAAGSTPmtTypeCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGSTPmtTypeCalsavoRow)
            
            ''' <summary>
            ''' Column references filled by InitClass for a new table or by InitVars after
            ''' deserialization. The typed column properties below return them, and they are Nothing
            ''' until one of those has run.
            ''' </summary>
            Private columnqPaymentType As DataColumn
            
            Private columnDebitGLCode As DataColumn
            
            Private columnCreditGLCode As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "BoAAAGSTPmtTypeCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source DataSet's values, so settings that match stay inherited from whichever
                ' DataSet this table joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names rather than by reference.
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
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qPaymentTypeColumn() As DataColumn
                Get
                    Return Me.columnqPaymentType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DebitGLCodeColumn() As DataColumn
                Get
                    Return Me.columnDebitGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CreditGLCodeColumn() As DataColumn
                Get
                    Return Me.columnCreditGLCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As DataColumn
                Get
                    Return Me.columnDescription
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
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGSTPmtTypeCalsavoRow
                Get
                    Return CType(Me.Rows(index),BoAAAGSTPmtTypeCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events. Handlers receive the typed row and the
            ''' DataRowAction instead of the plain DataRowChangeEventArgs.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtTypeCalsavoRowChanging As BoAAAGSTPmtTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtTypeCalsavoRowChanged As BoAAAGSTPmtTypeCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGSTPmtTypeCalsavoRowDeleting As BoAAAGSTPmtTypeCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
