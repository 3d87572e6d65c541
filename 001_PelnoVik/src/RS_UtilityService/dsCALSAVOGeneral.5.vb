' Holds two typed ADO.NET tables for the dsCALSAVOGeneral data set: the tail of one row table, and
' the start of a seven-column table keyed by qTrusteeCode. Rows are created through
' NewRowFromBuilder, so every row the tables hold can be cast to the typed row class, and each
' base row event is relayed as a typed event after the untyped handlers run. For the second table,
' a new table gets its columns and constraints from InitClass. A deserialized or cloned table
' instead rebinds its private column fields by name through InitVars, so the names in both methods
' must stay the same. GetTypedTableSchema describes a table for XML serialization and makes sure
' the data set's own schema is in the caller's schema set without adding a byte-identical
' duplicate.
Namespace RS_UtilityService
Partial Public Class dsCALSAVOGeneral
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOSendTrusteeRepCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOSendTrusteeRepCalsavoRow)
        
        ''' <summary>
        ''' Returns a detached row that is not yet in Rows; it only becomes part of the table after
        ''' the caller fills it and adds it. The cast works because NewRow builds rows through
        ''' NewRowFromBuilder below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOSendTrusteeRepCalsavoRow() As aaDORDAVIOSendTrusteeRepCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOSendTrusteeRepCalsavoRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for every row it creates, including through NewRow and when loading
        ''' data, so returning the typed row here is what makes every cast to
        ''' aaDORDAVIOSendTrusteeRepCalsavoRow in this class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOSendTrusteeRepCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table produces, matching the type built in
        ''' NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOSendTrusteeRepCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers attached to the untyped RowChanged event see the
        ''' change before subscribers to the typed event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowChanged(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The typed Changing event is raised only after the base handlers return, so an exception
        ''' thrown by a base handler stops the typed event from firing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowChanging(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Relays the base Deleted notification as the typed event, with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowDeleted(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order as the other relays: untyped Deleting handlers first, then the typed event
        ''' for the row about to be deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOSendTrusteeRepCalsavoRowDeleting(Me, New aaDORDAVIOSendTrusteeRepCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOSendTrusteeRepCalsavoRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, unlike DataRow.Delete, so no
        ''' Deleted-state row is left for a later adapter update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOSendTrusteeRepCalsavoRow(ByVal row As aaDORDAVIOSendTrusteeRepCalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Shared schema hook for XML serialization. It builds a complex type that allows an inline
        ''' schema and requires a diffgram element, and stamps fixed attributes naming the data set
        ''' namespace and this table type. It also makes sure the data set schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway data set instance is built only to read its Namespace and its
            ' serializable schema.
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            ' The first wildcard accepts elements from the XML Schema namespace zero or more times
            ' with lax validation, so an inline schema may appear or be absent.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard takes diffgram content and must occur at least once; MaxOccurs
            ' is left at its default here.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed-value attributes let a reader of the schema tell which data set
            ' namespace and which table class the type describes.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOSendTrusteeRepCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when the set already has schemas under the same target namespace is a byte
            ' comparison needed; otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written once into s1, and each candidate in the set
                    ' is then written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 lets one stream be reused for every candidate without
                        ' leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte loop runs only for
                        ' candidates with the same serialized size.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test while the bytes agree. For
                            ' example, with 5-byte streams that differ at the third byte, the loop
                            ' stops with s1 at position 3, which is not 5, so that candidate is
                            ' skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Returning here leaves xs unchanged, so a schema that is already
                            ' registered is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the method returns
                    ' early on a match, finishes the loop, or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no stored schema compared equal, so the
            ' data set schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOTrusteeEmailCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOTrusteeEmailCalsavoRow)
        
        ''' <summary>
        ''' Each of these column fields is set either by InitClass for a new table or by InitVars
        ''' for a deserialized or cloned one; the column properties return them as they stand.
        ''' </summary>
        Private columnqTrusteeCode As Global.System.Data.DataColumn
        
        Private columnTrusteeName As Global.System.Data.DataColumn
        
        Private columnTrusteeDesc As Global.System.Data.DataColumn
        
        Private columnTrusteeEmail As Global.System.Data.DataColumn
        
        Private columnRecipients As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before the columns are built. BeginInit and EndInit bracket
        ''' InitClass so the column and constraint setup happens as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOTrusteeEmailCalsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only the settings in which the source table differs from its data set, so values
        ''' equal to the data set's are left to be inherited. It reads table.DataSet without a
        ''' check, so the source table must belong to a data set. No columns are created here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        ''' <summary>
        ''' The base constructor restores the columns from serialized data. InitVars then rebinds
        ''' the private fields to them, because InitClass does not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This and the following column accessors return the bound DataColumn. They are useful for
        ''' column-based lookups and expressions, and hold Nothing if the fields were never bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTrusteeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqTrusteeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrusteeEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrusteeEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RecipientsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecipients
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
        
        ''' <summary>
        ''' Mirrors Rows.Count, which still counts rows marked Deleted until their changes are
        ''' accepted.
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
        ''' Casts the untyped row at the index; an index outside the range fails inside the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOTrusteeEmailCalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOTrusteeEmailCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the matching
        ''' base event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOTrusteeEmailCalsavoRowChanging As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOTrusteeEmailCalsavoRowChanged As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOTrusteeEmailCalsavoRowDeleting As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOTrusteeEmailCalsavoRowDeleted As aaDORDAVIOTrusteeEmailCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from this table's NewRow; adding a row that already belongs to
        ''' another table is rejected by the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOTrusteeEmailCalsavoRow(ByVal row As aaDORDAVIOTrusteeEmailCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call and returns it, so the caller gets the row
        ''' already attached to the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOTrusteeEmailCalsavoRow(ByVal qTrusteeCode As String, ByVal TrusteeName As String, ByVal TrusteeDesc As String, ByVal TrusteeEmail As String, ByVal Recipients As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOTrusteeEmailCalsavoRow
            Dim rowaaDORDAVIOTrusteeEmailCalsavoRow As aaDORDAVIOTrusteeEmailCalsavoRow = CType(Me.NewRow,aaDORDAVIOTrusteeEmailCalsavoRow)
            ' Values are assigned by position, so this order must match the column order in
            ' InitClass: code, name, description, email, recipients, date, then author.
            Dim columnValuesArray() As Object = New Object() {qTrusteeCode, TrusteeName, TrusteeDesc, TrusteeEmail, Recipients, KeyInDate, KeyInBy}
            rowaaDORDAVIOTrusteeEmailCalsavoRow.ItemArray = columnValuesArray
            ' Adding enforces the constraints from InitClass. A second row with code "A1" fails
            ' the unique key, and a Nothing value in any required column is rejected.
            Me.Rows.Add(rowaaDORDAVIOTrusteeEmailCalsavoRow)
            Return rowaaDORDAVIOTrusteeEmailCalsavoRow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs a primary key; the UniqueConstraint in InitClass is created with its
        ''' primary-key flag set on qTrusteeCode. When no row has the code, the result is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqTrusteeCode(ByVal qTrusteeCode As String) As aaDORDAVIOTrusteeEmailCalsavoRow
            Return CType(Me.Rows.Find(New Object() {qTrusteeCode}),aaDORDAVIOTrusteeEmailCalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and copies the schema. InitVars
        ''' then points the copy's fields at its own columns rather than this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As aaDORDAVIOTrusteeEmailCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOTrusteeEmailCalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class when it needs a fresh empty table of this exact type, as in
        ''' Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New aaDORDAVIOTrusteeEmailCalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the fields by column name. A column missing or renamed in the table leaves its
        ''' field as Nothing, with no error at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqTrusteeCode = MyBase.Columns("qTrusteeCode")
            Me.columnTrusteeName = MyBase.Columns("TrusteeName")
            Me.columnTrusteeDesc = MyBase.Columns("TrusteeDesc")
            Me.columnTrusteeEmail = MyBase.Columns("TrusteeEmail")
            Me.columnRecipients = MyBase.Columns("Recipients")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Declares seven columns, six text and one date, as element-mapped columns, then applies
        ''' the key and required-value rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqTrusteeCode = New Global.System.Data.DataColumn("qTrusteeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqTrusteeCode)
            Me.columnTrusteeName = New Global.System.Data.DataColumn("TrusteeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeName)
            Me.columnTrusteeDesc = New Global.System.Data.DataColumn("TrusteeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeDesc)
            Me.columnTrusteeEmail = New Global.System.Data.DataColumn("TrusteeEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrusteeEmail)
            Me.columnRecipients = New Global.System.Data.DataColumn("Recipients", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecipients)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument marks this constraint as the primary key, which is what
            ' FindByqTrusteeCode relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqTrusteeCode}, true))
            Me.columnqTrusteeCode.AllowDBNull = false
            Me.columnqTrusteeCode.Unique = true
            ' MaxLength is checked when a value is stored, so a 16-character code is rejected
            ' here, as is a KeyInBy longer than 20 characters.
            Me.columnqTrusteeCode.MaxLength = 15
            Me.columnTrusteeName.AllowDBNull = false
            Me.columnTrusteeName.MaxLength = 50
            Me.columnTrusteeDesc.AllowDBNull = false
            Me.columnTrusteeDesc.MaxLength = 1073741823
            Me.columnTrusteeEmail.AllowDBNull = false
            Me.columnTrusteeEmail.MaxLength = 2147483647
            Me.columnRecipients.AllowDBNull = false
            Me.columnRecipients.MaxLength = 2147483647
            ' Every column disallows DBNull, so a row built through
            ' NewaaDORDAVIOTrusteeEmailCalsavoRow must have all seven values set before it can be
            ' added.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Gives a detached typed row for the caller to fill before passing it to
        ''' AddaaDORDAVIOTrusteeEmailCalsavoRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOTrusteeEmailCalsavoRow() As aaDORDAVIOTrusteeEmailCalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOTrusteeEmailCalsavoRow)
        End Function
        
        ''' <summary>
        ''' As with the first table, this override is what guarantees that rows from NewRow and from
        ''' loading are the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New aaDORDAVIOTrusteeEmailCalsavoRow(builder)
        End Function
        
        ''' <summary>
        ''' Keeps the reported row type consistent with what NewRowFromBuilder returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(aaDORDAVIOTrusteeEmailCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This follows the same order as the first table: the untyped event first, then the
            ' typed event with the row cast to aaDORDAVIOTrusteeEmailCalsavoRow.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowChanged(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The typed Changing event fires only after the untyped base handlers have returned.
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOTrusteeEmailCalsavoRowChanging(Me, New aaDORDAVIOTrusteeEmailCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOTrusteeEmailCalsavoRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
