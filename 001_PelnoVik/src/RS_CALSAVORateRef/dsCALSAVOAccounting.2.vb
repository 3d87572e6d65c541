' Typed DataSet code that holds accounting reference tables in memory: a payment-mode table keyed
' by a short string code with a description and key-in date and user, and a chart-of-accounts
' table with fourteen column fields. Rows are created through NewRow, which calls
' NewRowFromBuilder, so every row is the typed row class; callers fill a row and add it, and
' adding it checks the unique key and the not-null and length rules set in InitClass. InitClass
' builds the columns when a table is first constructed, while InitVars only looks them up again by
' name after cloning or deserializing. Each table passes the base row events on as typed events,
' and its static schema method lets XML serialization describe the table and add the DataSet
' schema to a schema set.
Option Strict Off
Option Explicit On


Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits Global.System.Data.DataSet
    
    Partial Public Class aaDORDAVIOPaymentModeCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOPaymentModeCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row still holds its current values, before the
        ''' delete is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOPaymentModeCalsavoRowDeleting As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked deleted; reading its current
        ''' values at that point throws, so handlers should read them with DataRowVersion.Original.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOPaymentModeCalsavoRowDeleted As aaDORDAVIOPaymentModeCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller got from NewaaDORDAVIOPaymentModeCalsavoRow and filled in. The row
        ''' must still be detached; adding a row that already belongs to a table throws, and a
        ''' duplicate or null qPaymentModeID fails the checks set up in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOPaymentModeCalsavoRow(ByVal row As aaDORDAVIOPaymentModeCalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOPaymentModeCalsavoRow(ByVal qPaymentModeID As String, ByVal PaymentModeDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOPaymentModeCalsavoRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            Dim row As aaDORDAVIOPaymentModeCalsavoRow = CType(Me.NewRow,aaDORDAVIOPaymentModeCalsavoRow)
            ' The value order must match the column order in InitClass (code, description, date,
            ' user). KeyInDate is a value type, so passing Nothing gives Date.MinValue rather than
            ' a null field.
            Dim columnValuesArray() As Object = New Object() {qPaymentModeID, PaymentModeDesc, KeyInDate, KeyInBy}
            ' Setting ItemArray on a detached row checks types and MaxLength: a PaymentModeDesc
            ' over 50 characters, or a qPaymentModeID over 5, throws here before the row is added.
            row.ItemArray = columnValuesArray
            ' The unique and not-null checks run here. Adding "CASH" twice throws a
            ' ConstraintException on the second call, and that row stays out of the table.
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqPaymentModeID(ByVal qPaymentModeID As String) As aaDORDAVIOPaymentModeCalsavoRow
            ' Rows.Find needs a primary key; the constraint made in InitClass with its primary-key
            ' flag set to true provides it. Returns Nothing when no row has the code; matching
            ' follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {qPaymentModeID}),aaDORDAVIOPaymentModeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema but not the rows, and builds the new table through
            ' CreateInstance, so the cast to the typed table holds.
            Dim cln As aaDORDAVIOPaymentModeCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOPaymentModeCalsavoDataTable)
            ' The copied columns exist in the clone, but its column fields are still empty;
            ' without this call the column properties of the clone would return Nothing.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base Clone and Copy so that the new tables are this typed class and not
            ' a plain DataTable.
            Return New aaDORDAVIOPaymentModeCalsavoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks columns up by name in a table whose columns already exist. A name that isn't
            ' found leaves its field as Nothing, so these names must stay equal to the ones in
            ' InitClass.
            Me.columnqPaymentModeID = MyBase.Columns("qPaymentModeID")
            Me.columnPaymentModeDesc = MyBase.Columns("PaymentModeDesc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Runs only when a new table is constructed; each column is created and added in the
            ' order that AddaaDORDAVIOPaymentModeCalsavoRow depends on for its value array.
            Me.columnqPaymentModeID = New Global.System.Data.DataColumn("qPaymentModeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqPaymentModeID)
            Me.columnPaymentModeDesc = New Global.System.Data.DataColumn("PaymentModeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentModeDesc)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The last argument, true, makes qPaymentModeID the primary key, which
            ' FindByqPaymentModeID relies on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqPaymentModeID}, true))
            ' A row with no code is rejected when it is added, so every stored row can be found by
            ' its key.
            Me.columnqPaymentModeID.AllowDBNull = false
            ' Unique is also set on the column itself, in addition to the constraint above, so
            ' both describe the same one-column key.
            Me.columnqPaymentModeID.Unique = true
            ' Codes are limited to 5 characters: "CHQ01" is accepted and "CHQ012" throws.
            ' PaymentModeDesc is required and limited to 50.
            Me.columnqPaymentModeID.MaxLength = 5
            Me.columnPaymentModeDesc.AllowDBNull = false
            Me.columnPaymentModeDesc.MaxLength = 50
            ' KeyInBy may be null and is limited to 20 characters; KeyInDate has no length limit
            ' and may be null.
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOPaymentModeCalsavoRow() As aaDORDAVIOPaymentModeCalsavoRow
            ' Returns a detached typed row with the column defaults. It is not in the table until
            ' it is added through AddaaDORDAVIOPaymentModeCalsavoRow or Rows.Add.
            Return CType(Me.NewRow,aaDORDAVIOPaymentModeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is an aaDORDAVIOPaymentModeCalsavoRow, so the CType casts in
            ' this class always succeed for rows made here.
            Return New aaDORDAVIOPaymentModeCalsavoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it creates rows and row arrays, so it must match
            ' the class made in NewRowFromBuilder.
            Return GetType(aaDORDAVIOPaymentModeCalsavoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call raises the standard RowChanged event first, so untyped handlers run
            ' before typed ones. The typed event carries the same row, cast to the typed class,
            ' and the same action, such as Add or Change.
            MyBase.OnRowChanged(e)
            RaiseEvent aaDORDAVIOPaymentModeCalsavoRowChanged(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before a change is applied; the base call comes first, so untyped RowChanging
            ' handlers see the change before typed handlers do.
            MyBase.OnRowChanging(e)
            RaiseEvent aaDORDAVIOPaymentModeCalsavoRowChanging(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first, then the typed Deleted event is raised with the same row
            ' and action.
            MyBase.OnRowDeleted(e)
            RaiseEvent aaDORDAVIOPaymentModeCalsavoRowDeleted(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first, then the typed Deleting event is raised while the row's
            ' values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent aaDORDAVIOPaymentModeCalsavoRowDeleting(Me, New aaDORDAVIOPaymentModeCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOPaymentModeCalsavoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOPaymentModeCalsavoRow(ByVal row As aaDORDAVIOPaymentModeCalsavoRow)
            ' Rows.Remove takes the row out of the collection at once and leaves no deleted row
            ' for an adapter to send as a delete; to record a deletion, call Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned type declares no columns of its own. It allows any number of elements
            ' from the XSD namespace and at least one element from the diffgram namespace, and
            ' carries fixed attributes naming the DataSet namespace and this table class.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new, empty DataSet is built only to read its namespace and full schema.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
            attribute2.FixedValue = "aaDORDAVIOPaymentModeCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The DataSet schema is added to the set only when no schema with the same content is
            ' already there under the same target namespace, so repeated calls don't add it more
            ' than once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once; each candidate in the set is written to
                    ' s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 removes the bytes of the previous candidate, so the length
                        ' check and the comparison below see only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream per pass and stops at the end of s1
                            ' or when the bytes read differ; the loop has no body of its own.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the loop has read all of s1, the schema is taken as already
                            ' present and the type is returned without adding anything; the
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
            ' Reached when the set had no schema for this target namespace, or when none of those
            ' schemas matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAGLChartCalsavoDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAAGLChartCalsavoRow)
        
        ''' <summary>
        ''' Each column field is filled either by InitClass when the table is first built or by
        ''' InitVars after cloning or deserializing; until then the matching column property returns
        ''' Nothing.
        ''' </summary>
        Private columnqGLCode As Global.System.Data.DataColumn
        
        Private columnMapGL As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnValuationGL As Global.System.Data.DataColumn
        
        Private columnTBType As Global.System.Data.DataColumn
        
        Private columnqRptGrpID As Global.System.Data.DataColumn
        
        Private columnqRptGrp1ID As Global.System.Data.DataColumn
        
        Private columnqRptGrp2ID As Global.System.Data.DataColumn
        
        Private columnCashFlag As Global.System.Data.DataColumn
        
        Private columnBlockFlag As Global.System.Data.DataColumn
        
        Private columnExpFlag As Global.System.Data.DataColumn
        
        Private columnUPRelatedGL As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before the columns are built; it is the name used in the
            ' DataSet and in XML.
            Me.TableName = "BoAAAGLChartCalsavo"
            ' InitClass runs between BeginInit and EndInit, which tells the table that it is being
            ' set up.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes only table-level settings from an existing, untyped table; its columns and rows
        ''' are not copied. The source table must belong to a DataSet, because its DataSet is read
        ''' in the checks below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table set its
            ' own value apart from its DataSet; otherwise this table keeps taking the value from
            ' whatever DataSet it is added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared by their culture names, so two cultures with the same name
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, with no check against the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds the columns and data from the serialized form.
            MyBase.New(info, context)
            ' InitVars links the column fields to the restored columns by name; InitClass is not
            ' run, because the columns already exist.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qGLCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the same DataColumn object that is in the table's Columns collection, so
                ' it can be used in place of the column name to read or write row values.
                Return Me.columnqGLCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MapGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMapGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ValuationGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuationGL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TBTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptGrpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRptGrpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptGrp1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRptGrp1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptGrp2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqRptGrp2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CashFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BlockFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlockFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ExpFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UPRelatedGLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPRelatedGL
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGLChartCalsavoRow
            Get
                ' Typed access by position, in the table's own row order. An index outside 0 to
                ' Count - 1 throws, and a row at that position marked as deleted is still
                ' returned.
                Return CType(Me.Rows(index),BoAAAGLChartCalsavoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLChartCalsavoRowChanging As BoAAAGLChartCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLChartCalsavoRowChanged As BoAAAGLChartCalsavoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLChartCalsavoRowDeleting As BoAAAGLChartCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
