' Holds two typed tables inside the DsProGenFo data set, one keyed by a field name and one keyed
' by a source ID, each row also carrying a description or name, a key-in date and a key-in user.
' Rows are created through NewRow, which goes through NewRowFromBuilder, so the typed casts in the
' add and find helpers succeed. InitClass builds the columns and their limits, while InitVars
' binds the column fields to columns that already exist after cloning or deserialization, so both
' must use the same column names. The row-event overrides run the base DataTable handling first,
' then raise the typed event only when something is subscribed. GetTypedTableSchema describes a
' table for XML serialization and adds the data set's schema to the caller's schema set unless an
' identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema

Namespace RS_GarleNo
Partial Public Class DsProGenFo
    Inherits DataSet
    
    Partial Public Class FoDORDAVIOUploadFieldCalsavoDataTable
        Inherits TypedTableBase(Of FoDORDAVIOUploadFieldCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted with the typed row and action, and only when at least one
        ''' handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadFieldCalsavoRowDeleted As FoDORDAVIOUploadFieldCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOUploadFieldCalsavoRow(ByVal row As FoDORDAVIOUploadFieldCalsavoRow)
            ' Rows.Add checks the table's constraints here, so a duplicate qFieldName or a missing
            ' required value throws, and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOUploadFieldCalsavoRow(ByVal qFieldName As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOUploadFieldCalsavoRow
            ' NewRow builds the row through NewRowFromBuilder, so this cast holds, and the row
            ' stays detached until Rows.Add below.
            Dim rowFoDORDAVIOUploadFieldCalsavoRow As FoDORDAVIOUploadFieldCalsavoRow = CType(Me.NewRow,FoDORDAVIOUploadFieldCalsavoRow)
            ' ItemArray assigns by position, so this order must match the column order in
            ' InitClass (qFieldName, Description, KeyInDate, KeyInBy); swapping two would put
            ' values in the wrong columns or fail the Date conversion.
            Dim columnValuesArray() As Object = New Object() {qFieldName, Description, KeyInDate, KeyInBy}
            rowFoDORDAVIOUploadFieldCalsavoRow.ItemArray = columnValuesArray
            ' The row is added before it is returned, so a constraint failure throws here and the
            ' caller never receives a half-added row.
            Me.Rows.Add(rowFoDORDAVIOUploadFieldCalsavoRow)
            Return rowFoDORDAVIOUploadFieldCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFieldName(ByVal qFieldName As String) As FoDORDAVIOUploadFieldCalsavoRow
            ' Rows.Find searches on the primary key, which the unique constraint in InitClass sets
            ' on qFieldName; it returns Nothing when no row matches, for example
            ' FindByqFieldName("X") on a table without an "X" row.
            Return CType(Me.Rows.Find(New Object() {qFieldName}),FoDORDAVIOUploadFieldCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone copies the structure but no rows, and creates the copy through
            ' CreateInstance so the cast succeeds; InitVars then points the column fields at the
            ' clone's own columns instead of leaving them on other column objects.
            Dim cln As FoDORDAVIOUploadFieldCalsavoDataTable = CType(MyBase.Clone,FoDORDAVIOUploadFieldCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Base DataTable copy operations call this so copies are this typed table rather than
            ' a plain DataTable.
            Return New FoDORDAVIOUploadFieldCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by name, so these names must stay the same as in InitClass,
            ' or the field comes back Nothing and the column properties return nothing.
            Me.columnqFieldName = MyBase.Columns("qFieldName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls in this method sets the ItemArray order that the
            ' add helper depends on.
            Me.columnqFieldName = New DataColumn("qFieldName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFieldName)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes this constraint the table's primary key, which is what
            ' FindByqFieldName and Rows.Find rely on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqFieldName}, true))
            ' All four columns reject nulls, so a row made with NewFoDORDAVIOUploadFieldCalsavoRow
            ' must have every value set before it is added.
            Me.columnqFieldName.AllowDBNull = false
            Me.columnqFieldName.Unique = true
            ' String limits: qFieldName and KeyInBy hold up to 50 characters, Description up to
            ' 250.
            Me.columnqFieldName.MaxLength = 50
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 250
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFoDORDAVIOUploadFieldCalsavoRow() As FoDORDAVIOUploadFieldCalsavoRow
            ' The returned row is detached: set its values, then pass it to the single-argument
            ' AddFoDORDAVIOUploadFieldCalsavoRow to put it in the table.
            Return CType(Me.NewRow,FoDORDAVIOUploadFieldCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow builds rows through this method, which is why the casts to
            ' FoDORDAVIOUploadFieldCalsavoRow in this class succeed.
            Return New FoDORDAVIOUploadFieldCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class this table holds; it must agree with the class
            ' NewRowFromBuilder creates.
            Return GetType(FoDORDAVIOUploadFieldCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Calling the base first lets the untyped RowChanged handlers run before the typed
            ' event, and the Nothing check skips building event arguments when no one listens.
            MyBase.OnRowChanged(e)
            If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadFieldCalsavoRowChanged(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so an exception thrown by a handler
            ' stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadFieldCalsavoRowChanging(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The deleted row is passed on, so handlers should not read its current values, which
            ' a deleted row no longer has.
            MyBase.OnRowDeleted(e)
            If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadFieldCalsavoRowDeleted(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Deleting fires before the row is marked deleted, so handlers can still read its
            ' values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.FoDORDAVIOUploadFieldCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FoDORDAVIOUploadFieldCalsavoRowDeleting(Me, New FoDORDAVIOUploadFieldCalsavoRowChangeEvent(CType(e.Row,FoDORDAVIOUploadFieldCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFoDORDAVIOUploadFieldCalsavoRow(ByVal row As FoDORDAVIOUploadFieldCalsavoRow)
            ' Rows.Remove takes the row out of the collection entirely instead of just marking it
            ' deleted, so the removal is not kept as a pending deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            ' The returned type is a sequence of any number of XML Schema elements followed by at
            ' least one diffgram element, plus two fixed attributes that name the data set's
            ' namespace and this table's type.
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' This instance is only used to read the data set's namespace and serializable schema.
            Dim ds As DsProGenFo = New DsProGenFo()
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
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FoDORDAVIOUploadFieldCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When the set already holds schemas for that namespace, each one is compared byte by
            ' byte with the data set's schema, so the same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' Clearing s2 before each candidate keeps leftover bytes from the previous
                        ' schema out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot match, so the byte loop only runs
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance together, and the loop stops at the end of s1
                            ' or at the first differing byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already present and the method returns without adding
                            ' another.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' return above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no stored schema matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FoDORDAVIOUploadSourceIDCalsavoDataTable
        Inherits TypedTableBase(Of FoDORDAVIOUploadSourceIDCalsavoRow)
        
        ''' <summary>
        ''' Builds an empty table with its own name and columns; BeginInit and EndInit wrap
        ''' InitClass so the columns and settings are set up as one initialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FoDORDAVIOUploadSourceIDCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            ' Copies table-level settings from another table, which must belong to a data set
            ' because its DataSet is read below; no columns or rows are copied here.
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' source's data set; for example, a table locale of fr-FR in an en-US data set is
            ' copied, while a matching locale is left alone.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any check.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qSourceIDColumn() As DataColumn
            Get
                ' The column properties return the fields set by InitClass or InitVars, so they
                ' return Nothing if those names failed to match.
                Return Me.columnqSourceID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SourceNameColumn() As DataColumn
            Get
                Return Me.columnSourceName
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
                ' Rows.Count also counts rows that are marked deleted but not yet removed.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FoDORDAVIOUploadSourceIDCalsavoRow
            Get
                ' An index outside 0 to Count - 1 throws instead of returning Nothing.
                Return CType(Me.Rows(index),FoDORDAVIOUploadSourceIDCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four typed events follow the same pattern as the first table's: each wraps the row
        ''' as a FoDORDAVIOUploadSourceIDCalsavoRow together with the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadSourceIDCalsavoRowChanging As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadSourceIDCalsavoRowChanged As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadSourceIDCalsavoRowDeleting As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FoDORDAVIOUploadSourceIDCalsavoRowDeleted As FoDORDAVIOUploadSourceIDCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFoDORDAVIOUploadSourceIDCalsavoRow(ByVal row As FoDORDAVIOUploadSourceIDCalsavoRow)
            ' As in the first table, Rows.Add enforces the constraints and throws on violation.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFoDORDAVIOUploadSourceIDCalsavoRow(ByVal qSourceID As String, ByVal SourceName As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As FoDORDAVIOUploadSourceIDCalsavoRow
            Dim rowFoDORDAVIOUploadSourceIDCalsavoRow As FoDORDAVIOUploadSourceIDCalsavoRow = CType(Me.NewRow,FoDORDAVIOUploadSourceIDCalsavoRow)
            ' Values are assigned by position in the order qSourceID, SourceName, KeyInDate,
            ' KeyInBy, so this array must match the table's column order.
            Dim columnValuesArray() As Object = New Object() {qSourceID, SourceName, KeyInDate, KeyInBy}
            rowFoDORDAVIOUploadSourceIDCalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFoDORDAVIOUploadSourceIDCalsavoRow)
            Return rowFoDORDAVIOUploadSourceIDCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqSourceID(ByVal qSourceID As String) As FoDORDAVIOUploadSourceIDCalsavoRow
            ' The single-element key array means the table's primary key must be exactly the
            ' qSourceID column; Nothing comes back when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {qSourceID}),FoDORDAVIOUploadSourceIDCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' As in the first table, InitVars rebinds the column fields to the clone's own columns
            ' after MyBase.Clone builds it through CreateInstance.
            Dim cln As FoDORDAVIOUploadSourceIDCalsavoDataTable = CType(MyBase.Clone,FoDORDAVIOUploadSourceIDCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base copy operations produce this typed table instead of a plain DataTable.
            Return New FoDORDAVIOUploadSourceIDCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks up the four columns by name, so renaming a column anywhere else leaves its
            ' field Nothing.
            Me.columnqSourceID = MyBase.Columns("qSourceID")
            Me.columnSourceName = MyBase.Columns("SourceName")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
    End Class
    
End Class
End Namespace
