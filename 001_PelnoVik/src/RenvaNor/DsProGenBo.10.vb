' Holds typed DataTable classes nested in the DsProGenBo DataSet, each shaped around one result
' set with fixed column names and types. A table builds its columns in InitClass during
' construction, between BeginInit and EndInit. It keeps references to those columns in private
' fields, and InitVars binds them again by name after cloning or deserialization. Base-class row
' notifications are passed on as typed events carrying the typed row. GetTypedTableSchema gives
' XML serialization a complex type that points at the DataSet's own schema, and adds that schema
' to the caller's set unless a byte-for-byte copy is already there.
Option Strict Off
Option Explicit On


Namespace RenvaNor
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pLorvoVexPositionMstHstSelectActiveFundListDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexPositionMstHstSelectActiveFundListRow)
        
        ''' <summary>
        ''' Builds the schema type for this table and makes sure the DataSet schema is in xs. The
        ''' type's content is a sequence of any number of XSD elements followed by one diffgram
        ''' element, and it is tagged with the DataSet namespace and this table's type name. The
        ''' same type object is returned whether the DataSet schema was already present or had to be
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A throwaway DataSet instance, used only to read its Namespace and its serializable
            ' schema.
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: zero to unbounded elements from the XSD namespace, checked laxly, so
            ' inline schema content is accepted without strict validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: the diffgram element, required at least once (MinOccurs 1,
            ' MaxOccurs left at its default of 1).
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed value ties any instance of this type to the DataSet's namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed value names the typed table this schema type describes.
            attribute2.FixedValue = "pLorvoVexPositionMstHstSelectActiveFundListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The byte comparison runs only when xs already holds schemas for the DataSet's target
            ' namespace; otherwise control goes straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is serialized once into s1 and compared against every
                    ' candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated before each candidate is written, so bytes from an
                        ' earlier, longer schema cannot remain in the buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal length is a cheap first filter; schemas of different sizes are
                        ' skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams are read one byte at a time in step, and the loop stops
                            ' at the end of s1 or at the first pair of bytes that differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means the candidate is treated as the same
                            ' schema, so the method returns without adding a duplicate to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the method returned early, finished the
                    ' loop, or threw while writing a schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No matching copy was found, or the namespace was absent. For example, the first call
            ' with an empty set adds the schema here, and a second call with the same set finds
            ' the byte-equal copy and returns early.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class pLorvoVexManualJournalTrnSelectExpImpDataTable
        Inherits Global.System.Data.TypedTableBase(Of pLorvoVexManualJournalTrnSelectExpImpRow)
        
        ''' <summary>
        ''' Cached reference to the qFundCode column, set in InitClass and bound again in InitVars.
        ''' The other column fields follow the same rule.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnmnMJExp As Global.System.Data.DataColumn
        
        Private columnmnImputed As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name first, then builds the columns inside BeginInit/EndInit so the table
        ''' is initialized as a single unit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pLorvoVexManualJournalTrnSelectExpImp"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table without creating any columns. CaseSensitive,
        ''' Locale and Namespace are copied only where they differ from the source's DataSet, so
        ''' values the source inherited stay inherited here. The source table must belong to a
        ''' DataSet, because table.DataSet is read without a null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, not by object identity.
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
        ''' Deserialization constructor: the base class restores the columns from info, and InitVars
        ''' then points the cached fields at them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached fields, which are Nothing until InitClass or InitVars
        ''' has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqFundCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnMJExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnMJExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mnImputedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmnImputed
            End Get
        End Property
        
        ''' <summary>
        ''' Row count taken straight from Rows; hidden from designers by Browsable(false).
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
        ''' Positional access cast to the typed row; an index outside 0 to Count-1 throws from the
        ''' Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As pLorvoVexManualJournalTrnSelectExpImpRow
            Get
                Return CType(Me.Rows(index),pLorvoVexManualJournalTrnSelectExpImpRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events are raised by the OnRow* overrides below, after the matching
        ''' base-class handler has run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexManualJournalTrnSelectExpImpRowChanging As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexManualJournalTrnSelectExpImpRowChanged As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexManualJournalTrnSelectExpImpRowDeleting As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event pLorvoVexManualJournalTrnSelectExpImpRowDeleted As pLorvoVexManualJournalTrnSelectExpImpRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists; it should come from
        ''' NewpLorvoVexManualJournalTrnSelectExpImpRow on this table so that it has this table's
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddpLorvoVexManualJournalTrnSelectExpImpRow(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills it through ItemArray in column order, adds it, and returns it. The
        ''' array order must match the order in which InitClass adds the columns. For example,
        ''' passing ("F01", 10.5D, 2D) gives qFundCode "F01", mnMJExp 10.5 and mnImputed 2. A fund
        ''' code longer than 15 characters is rejected by the MaxLength rule set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddpLorvoVexManualJournalTrnSelectExpImpRow(ByVal qFundCode As String, ByVal mnMJExp As Decimal, ByVal mnImputed As Decimal) As pLorvoVexManualJournalTrnSelectExpImpRow
            Dim rowpLorvoVexManualJournalTrnSelectExpImpRow As pLorvoVexManualJournalTrnSelectExpImpRow = CType(Me.NewRow,pLorvoVexManualJournalTrnSelectExpImpRow)
            Dim columnValuesArray() As Object = New Object() {qFundCode, mnMJExp, mnImputed}
            rowpLorvoVexManualJournalTrnSelectExpImpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpLorvoVexManualJournalTrnSelectExpImpRow)
            Return rowpLorvoVexManualJournalTrnSelectExpImpRow
        End Function
        
        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and copies its columns.
        ''' InitVars then rebinds the cached fields to the clone's own columns; without it, they
        ''' would still point at this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As pLorvoVexManualJournalTrnSelectExpImpDataTable = CType(MyBase.Clone,pLorvoVexManualJournalTrnSelectExpImpDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory used by the base class whenever it needs a new, empty table of this exact type,
        ''' such as during Clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New pLorvoVexManualJournalTrnSelectExpImpDataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by name; a name missing from Columns leaves the matching field as
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnmnMJExp = MyBase.Columns("mnMJExp")
            Me.columnmnImputed = MyBase.Columns("mnImputed")
        End Sub
        
        ''' <summary>
        ''' Creates the three columns in a fixed order, and that order sets the ItemArray positions
        ''' used by the value-based Add method. The constraints are applied after all columns have
        ''' been added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnmnMJExp = New Global.System.Data.DataColumn("mnMJExp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnMJExp)
            Me.columnmnImputed = New Global.System.Data.DataColumn("mnImputed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmnImputed)
            ' The fund code is required and limited to 15 characters.
            Me.columnqFundCode.AllowDBNull = false
            Me.columnqFundCode.MaxLength = 15
            ' Both amount columns are read-only, so their values cannot be changed through the
            ' column once a row is in the table.
            Me.columnmnMJExp.ReadOnly = true
            Me.columnmnImputed.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewpLorvoVexManualJournalTrnSelectExpImpRow() As pLorvoVexManualJournalTrnSelectExpImpRow
            Return CType(Me.NewRow,pLorvoVexManualJournalTrnSelectExpImpRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow return the typed row class, which is why the CType casts in this class
        ''' succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New pLorvoVexManualJournalTrnSelectExpImpRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(pLorvoVexManualJournalTrnSelectExpImpRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first. The typed event is raised only when the event's hidden
        ''' delegate field shows at least one subscriber, and it wraps the row cast to the typed
        ''' class together with the original action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowChangedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowChanged(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, for the changing notification that fires before a change
        ''' is committed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowChangingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowChanging(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised after a row has been deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowDeletedEvent) Is Nothing) Then
                RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowDeleted(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.pLorvoVexManualJournalTrnSelectExpImpRowDeletingEvent) Is Nothing) Then
                RaiseEvent pLorvoVexManualJournalTrnSelectExpImpRowDeleting(Me, New pLorvoVexManualJournalTrnSelectExpImpRowChangeEvent(CType(e.Row,pLorvoVexManualJournalTrnSelectExpImpRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so it leaves no deleted-row state for later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovepLorvoVexManualJournalTrnSelectExpImpRow(ByVal row As pLorvoVexManualJournalTrnSelectExpImpRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Works exactly as the first table's GetTypedTableSchema; only the tableTypeName value
        ''' differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed table type name is the one value that sets this table's schema type apart
            ' from the other tables'.
            attribute2.FixedValue = "pLorvoVexManualJournalTrnSelectExpImpDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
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
            ' Adds the DataSet schema only after no byte-equal copy was found under its namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class pGetLimitPercentageDataTable
        Inherits Global.System.Data.TypedTableBase(Of pGetLimitPercentageRow)
        
        ''' <summary>
        ''' Same construction order as the other tables: name first, then columns built in InitClass
        ''' between BeginInit and EndInit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "pGetLimitPercentage"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same copy-settings constructor as the other table: it copies settings that differ from
        ''' the source's DataSet and creates no columns. The source table must belong to a DataSet.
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
        
    End Class
    
End Class
End Namespace
