' Defines typed DataTable classes for payee records and for tagging rows that link a fund code, an
' expense type and a payee code, all held in memory through System.Data. The payee table builds
' its columns and constraints in InitClass, while InitVars re-reads the same columns by name from
' the base column collection so the typed column fields match whatever columns the table really
' holds. Row notifications from the base DataTable are re-raised as typed events carrying the
' typed row. The static schema method adds the owning DataSet's XML schema to a schema set only
' when no byte-identical copy is already registered.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Namespace RS_CALSAVORateRef
Partial Public Class DsProGenGST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOExpPayeeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOExpPayeeCalsavoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted, so this
                ' count can be higher than the number of live rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOExpPayeeCalsavoRow
            Get
                ' The cast always succeeds because NewRowFromBuilder makes every row of this table
                ' a typed row; an index outside zero to Count minus one throws from the row
                ' collection.
                Return CType(Me.Rows(index),aaDORDAVIOExpPayeeCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the matching On overrides below, each after the
        ''' base DataTable has run its own handling of the change.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExpPayeeCalsavoRowChanging As aaDORDAVIOExpPayeeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExpPayeeCalsavoRowChanged As aaDORDAVIOExpPayeeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExpPayeeCalsavoRowDeleting As aaDORDAVIOExpPayeeCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExpPayeeCalsavoRowDeleted As aaDORDAVIOExpPayeeCalsavoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOExpPayeeCalsavoRow(ByVal row As aaDORDAVIOExpPayeeCalsavoRow)
            ' Adding runs the table's constraints, so a row with a null or duplicate qPayeeCode,
            ' or a row that already belongs to a table, is rejected here.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOExpPayeeCalsavoRow(ByVal qPayeeCode As String, ByVal PayeeName As String, ByVal BRN_ICNo As String, ByVal PayeeBankAccNo As String, ByVal PayeeBankAccName As String, ByVal PayeeBankCPCode As String, ByVal Email As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOExpPayeeCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row is valid; the
            ' row stays detached until the Add below.
            Dim rowaaDORDAVIOExpPayeeCalsavoRow As aaDORDAVIOExpPayeeCalsavoRow = CType(Me.NewRow,aaDORDAVIOExpPayeeCalsavoRow)
            ' Values are matched by position to the column order set in InitClass, so qPayeeCode
            ' goes to index 0 and KeyInBy to index 8; reordering the parameters or the columns
            ' would silently swap fields.
            Dim columnValuesArray() As Object = New Object() {qPayeeCode, PayeeName, BRN_ICNo, PayeeBankAccNo, PayeeBankAccName, PayeeBankCPCode, Email, KeyInDate, KeyInBy}
            rowaaDORDAVIOExpPayeeCalsavoRow.ItemArray = columnValuesArray
            ' If another row already has the same qPayeeCode, for example two calls both passing
            ' "P1", the second Add throws a constraint error and the new row never joins the
            ' table.
            Me.Rows.Add(rowaaDORDAVIOExpPayeeCalsavoRow)
            Return rowaaDORDAVIOExpPayeeCalsavoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqPayeeCode(ByVal qPayeeCode As String) As aaDORDAVIOExpPayeeCalsavoRow
            ' The lookup uses the primary key set up in InitClass, so it matches on qPayeeCode
            ' alone and returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {qPayeeCode}),aaDORDAVIOExpPayeeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone makes a new instance through CreateInstance and copies the schema
            ' into it, but the typed column fields of the copy are not pointed at its copied
            ' columns by that step.
            Dim cln As aaDORDAVIOExpPayeeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOExpPayeeCalsavoDataTable)
            ' InitVars re-binds the clone's column fields by name, so the typed column properties
            ' of the clone return the clone's own columns rather than Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class here is what lets Clone cast the base result back to this
            ' table type.
            Return New aaDORDAVIOExpPayeeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each name must match the one used in InitClass exactly; a name lookup that finds no
            ' column yields Nothing, leaving that typed property empty.
            Me.columnqPayeeCode = MyBase.Columns("qPayeeCode")
            Me.columnPayeeName = MyBase.Columns("PayeeName")
            Me.columnBRN_ICNo = MyBase.Columns("BRN_ICNo")
            Me.columnPayeeBankAccNo = MyBase.Columns("PayeeBankAccNo")
            Me.columnPayeeBankAccName = MyBase.Columns("PayeeBankAccName")
            Me.columnPayeeBankCPCode = MyBase.Columns("PayeeBankCPCode")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in the same order as the parameters of the Add overload, which
            ' relies on that order for ItemArray positions.
            Me.columnqPayeeCode = New Global.System.Data.DataColumn("qPayeeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPayeeCode)
            Me.columnPayeeName = New Global.System.Data.DataColumn("PayeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeName)
            Me.columnBRN_ICNo = New Global.System.Data.DataColumn("BRN_ICNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRN_ICNo)
            Me.columnPayeeBankAccNo = New Global.System.Data.DataColumn("PayeeBankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeBankAccNo)
            Me.columnPayeeBankAccName = New Global.System.Data.DataColumn("PayeeBankAccName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeBankAccName)
            Me.columnPayeeBankCPCode = New Global.System.Data.DataColumn("PayeeBankCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayeeBankCPCode)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            ' KeyInDate is the only column typed as Date; all other columns hold strings.
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument marks this unique constraint as the primary key, which is what
            ' FindByqPayeeCode depends on for Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPayeeCode}, true))
            Me.columnqPayeeCode.AllowDBNull = false
            Me.columnqPayeeCode.Unique = true
            ' MaxLength limits are character counts on the string columns; qPayeeCode allows at
            ' most 15 characters.
            Me.columnqPayeeCode.MaxLength = 15
            ' Every column in this table disallows nulls, so a row that leaves any field unset is
            ' rejected when it is added or its edit ends.
            Me.columnPayeeName.AllowDBNull = false
            Me.columnPayeeName.MaxLength = 150
            Me.columnBRN_ICNo.AllowDBNull = false
            Me.columnBRN_ICNo.MaxLength = 50
            Me.columnPayeeBankAccNo.AllowDBNull = false
            Me.columnPayeeBankAccNo.MaxLength = 50
            Me.columnPayeeBankAccName.AllowDBNull = false
            ' PayeeBankAccName allows up to 300 characters, the widest limit in this table.
            Me.columnPayeeBankAccName.MaxLength = 300
            Me.columnPayeeBankCPCode.AllowDBNull = false
            Me.columnPayeeBankCPCode.MaxLength = 20
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 100
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOExpPayeeCalsavoRow() As aaDORDAVIOExpPayeeCalsavoRow
            ' The returned row is detached. It joins the table and is checked against constraints
            ' only when passed to AddaaDORDAVIOExpPayeeCalsavoRow.
            Return CType(Me.NewRow,aaDORDAVIOExpPayeeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this, so every row created by the table, including those from
            ' NewaaDORDAVIOExpPayeeCalsavoRow, is the typed row class.
            Return New aaDORDAVIOExpPayeeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row type to use when it creates arrays of its rows.
            Return GetType(aaDORDAVIOExpPayeeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first; the typed event is raised only when at least one
            ' handler is attached, so no event argument object is built otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOExpPayeeCalsavoRowChangedEvent) Is Nothing) Then
                ' The typed event argument carries the same row and the same DataRowAction that
                ' the base event reported.
                RaiseEvent aaDORDAVIOExpPayeeCalsavoRowChanged(Me, New aaDORDAVIOExpPayeeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpPayeeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing fires before the change is committed, so handlers see the row in its
            ' pre-change state.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOExpPayeeCalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOExpPayeeCalsavoRowChanging(Me, New aaDORDAVIOExpPayeeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpPayeeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleted fires after the row is marked Deleted, so handlers that read current values
            ' from it will fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOExpPayeeCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOExpPayeeCalsavoRowDeleted(Me, New aaDORDAVIOExpPayeeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpPayeeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row is marked Deleted, while its current values can still
            ' be read.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOExpPayeeCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOExpPayeeCalsavoRowDeleting(Me, New aaDORDAVIOExpPayeeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOExpPayeeCalsavoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOExpPayeeCalsavoRow(ByVal row As aaDORDAVIOExpPayeeCalsavoRow)
            ' Remove takes the row out of the table completely instead of marking it Deleted, so
            ' the removal is not kept as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that describes this table when it is serialized on its own: a
            ' sequence of optional schema elements followed by one required diffgram element.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenGST = New DsProGenGST()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs of 0 with MaxOccurs set to Decimal.MaxValue allows any number of schema
            ' elements, including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs of 1 makes exactly one diffgram element required after the schema
            ' elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Both attributes carry fixed values, the owning DataSet's namespace and this table's
            ' type name, so readers can identify which typed table the content belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOExpPayeeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The DataSet schema is serialized once into s1 and then compared byte by byte against
            ' each schema already registered under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written, so bytes left
                        ' from an earlier, longer schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length cannot be identical, so the byte loop
                        ' runs only when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1; for
                            ' two 1200-byte schemas that first differ at byte 40, s1 stops at
                            ' position 41, not 1200, and the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already in the set and the method returns without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams even when the early Return inside the
                    ' loop is taken.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the target namespace was absent from the set or no registered schema
            ' matched byte for byte, so the DataSet schema is added before returning the type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOExpFundPayeeTaggingCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
        
        ''' <summary>
        ''' The six column fields are read back by the typed column properties below; they must be
        ''' set after construction, deserialization or cloning, or those properties return Nothing.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqExpType As Global.System.Data.DataColumn
        
        Private columnqPayeeCode As Global.System.Data.DataColumn
        
        Private columnPVExpTypeDesc As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass runs, so the columns are created under this
            ' table.
            Me.TableName = "aaDORDAVIOExpFundPayeeTaggingCalsavo"
            ' BeginInit and EndInit bracket InitClass so the table finishes its schema setup as
            ' one initialization step rather than one column at a time.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrode
            ' its DataSet's value, so settings inherited from the DataSet are not fixed onto this
            ' table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal and Locale is not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whether or not they differ from the
            ' DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, so InitClass is
            ' not run; InitVars then binds the typed column fields to those restored columns by
            ' name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the field bound by InitClass or InitVars; it is Nothing if neither has
                ' set it.
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qExpTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqExpType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qPayeeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqPayeeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PVExpTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVExpTypeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' As with the payee table, this count includes rows marked Deleted that have not
                ' yet been accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOExpFundPayeeTaggingCalsavoRow
            Get
                ' The cast relies on every row of this table being created as the typed tagging
                ' row; an index outside the row range throws from the row collection.
                Return CType(Me.Rows(index),aaDORDAVIOExpFundPayeeTaggingCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers of this event receive the typed tagging row and the pending action before the
        ''' change is committed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOExpFundPayeeTaggingCalsavoRowChanging As aaDORDAVIOExpFundPayeeTaggingCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
