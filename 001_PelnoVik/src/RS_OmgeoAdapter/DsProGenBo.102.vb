' Defines part of a typed ADO.NET DataSet with two nested typed tables, each pairing a DataTable
' subclass with its own row class. BoAAAPHMTempTrnDataTable builds seven columns in InitClass and
' enforces a composite primary key over ValueDate, ExtFundCode and ExtStockCode, which both row
' insertion and FindByValueDateExtFundCodeExtStockCode rely on. Its typed column fields are set
' when columns are built and rebound by InitVars after Clone. Base row events are forwarded as
' typed events, and GetTypedTableSchema publishes the schema for XML serialization.
' LorvoVexNavTwrrHstDataTable supplies the constructors and typed column accessors of the second
' table.
Option Strict Off
Option Explicit On

Namespace RS_OmgeoAdapter
    
    Partial Public Class DsProGenBo
        Inherits Global.System.Data.DataSet
        
        Partial Public Class BoAAAPHMTempTrnDataTable
            Inherits Global.System.Data.TypedTableBase(Of BoAAAPHMTempTrnRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its current values, before it is
            ''' marked deleted.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowDeleting As BoAAAPHMTempTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the row has been marked deleted, so its current values
            ''' can no longer be read through the normal accessors.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAPHMTempTrnRowDeleted As BoAAAPHMTempTrnRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row the caller has already filled. The row should come from
            ''' NewBoAAAPHMTempTrnRow on this same table, because DataRowCollection.Add rejects a
            ''' row that belongs to another table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
                ' The key and non-null checks run here, so a duplicate key or an unset required
                ' column throws and the row stays detached.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAPHMTempTrnRow(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String, ByVal qFundCode As String, ByVal qStockCode As String, ByVal qCPCode As String, ByVal ExtUFV As Decimal) As BoAAAPHMTempTrnRow
                Dim rowBoAAAPHMTempTrnRow As BoAAAPHMTempTrnRow = CType(Me.NewRow,BoAAAPHMTempTrnRow)
                ' Each index maps to the column ordinal, so element 0 goes to ValueDate and
                ' element 6 goes to ExtUFV. Reordering the columns in InitClass without reordering
                ' this array would put values into the wrong columns.
                Dim columnValuesArray() As Object = New Object() {ValueDate, ExtFundCode, ExtStockCode, qFundCode, qStockCode, qCPCode, ExtUFV}
                ' Assigning ItemArray converts and checks each value against its column. For
                ' example, a 51-character ExtFundCode breaks the MaxLength of 50 and throws before
                ' the row is ever added.
                rowBoAAAPHMTempTrnRow.ItemArray = columnValuesArray
                ' The primary key is enforced here. Adding a second row with the same ValueDate,
                ' ExtFundCode and ExtStockCode throws ConstraintException, and the new row is not
                ' kept.
                Me.Rows.Add(rowBoAAAPHMTempTrnRow)
                Return rowBoAAAPHMTempTrnRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValueDateExtFundCodeExtStockCode(ByVal ValueDate As Date, ByVal ExtFundCode As String, ByVal ExtStockCode As String) As BoAAAPHMTempTrnRow
                ' Rows.Find searches the primary key set up by the constraint in InitClass, so the
                ' values must be passed in key column order. It returns Nothing when no row
                ' matches. String comparison follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {ValueDate, ExtFundCode, ExtStockCode}),BoAAAPHMTempTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema but not the rows, and it gets a typed instance
                ' through CreateInstance. InitVars then points the typed column fields at the
                ' clone's own columns, so accessors on the clone do not refer to the original
                ' table's columns.
                Dim cln As BoAAAPHMTempTrnDataTable = CType(MyBase.Clone,BoAAAPHMTempTrnDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed class rather than a plain
                ' DataTable.
                Return New BoAAAPHMTempTrnDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValueDate = MyBase.Columns("ValueDate")
                Me.columnExtFundCode = MyBase.Columns("ExtFundCode")
                Me.columnExtStockCode = MyBase.Columns("ExtStockCode")
                Me.columnqFundCode = MyBase.Columns("qFundCode")
                Me.columnqStockCode = MyBase.Columns("qStockCode")
                Me.columnqCPCode = MyBase.Columns("qCPCode")
                Me.columnExtUFV = MyBase.Columns("ExtUFV")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added sets their ordinals, which the positional
                ' ItemArray in AddBoAAAPHMTempTrnRow depends on.
                Me.columnValueDate = New Global.System.Data.DataColumn("ValueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValueDate)
                Me.columnExtFundCode = New Global.System.Data.DataColumn("ExtFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtFundCode)
                Me.columnExtStockCode = New Global.System.Data.DataColumn("ExtStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtStockCode)
                Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFundCode)
                Me.columnqStockCode = New Global.System.Data.DataColumn("qStockCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqStockCode)
                Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCPCode)
                Me.columnExtUFV = New Global.System.Data.DataColumn("ExtUFV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnExtUFV)
                ' The final True marks this unique constraint as the primary key. That makes
                ' ValueDate, ExtFundCode and ExtStockCode the table's PrimaryKey, which Rows.Find
                ' requires.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValueDate, Me.columnExtFundCode, Me.columnExtStockCode}, true))
                ' No column has a DefaultValue and every column rejects DBNull. A new row must
                ' therefore have all seven values set before it can be added, or
                ' NoNullAllowedException is thrown.
                Me.columnValueDate.AllowDBNull = false
                Me.columnExtFundCode.AllowDBNull = false
                ' String lengths are checked when a value is set. Here a value of up to 50
                ' characters is accepted.
                Me.columnExtFundCode.MaxLength = 50
                Me.columnExtStockCode.AllowDBNull = false
                Me.columnExtStockCode.MaxLength = 50
                Me.columnqFundCode.AllowDBNull = false
                ' qFundCode allows only 15 characters, fewer than the 50 allowed for ExtFundCode,
                ' so a fund code that fits one column may still be rejected by the other.
                Me.columnqFundCode.MaxLength = 15
                Me.columnqStockCode.AllowDBNull = false
                Me.columnqStockCode.MaxLength = 50
                Me.columnqCPCode.AllowDBNull = false
                ' qCPCode allows 20 characters. qStockCode above allows 50, the same as
                ' ExtStockCode.
                Me.columnqCPCode.MaxLength = 20
                Me.columnExtUFV.AllowDBNull = false
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAPHMTempTrnRow() As BoAAAPHMTempTrnRow
                ' Returns a detached row with every column still DBNull. It joins the table only
                ' after being passed to AddBoAAAPHMTempTrnRow.
                Return CType(Me.NewRow,BoAAAPHMTempTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow calls this factory internally, which is why the CType to
                ' BoAAAPHMTempTrnRow in NewBoAAAPHMTempTrnRow and the Add overload succeeds.
                Return New BoAAAPHMTempTrnRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base table which row type it creates, so the base class can make typed
                ' row arrays.
                Return GetType(BoAAAPHMTempTrnRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call raises the untyped RowChanged event first, and typed subscribers
                ' are notified after it.
                MyBase.OnRowChanged(e)
                ' BoAAAPHMTempTrnRowChangedEvent is the hidden delegate field that Visual Basic
                ' creates for the event. Testing it first means the typed event-args wrapper is
                ' built only when a handler is attached.
                If (Not (Me.BoAAAPHMTempTrnRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowChanged(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Runs before a proposed change is committed. An exception thrown by a handler
                ' propagates to the code that made the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAPHMTempTrnRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowChanging(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The row passed here is already in the Deleted state, so handlers that read
                ' column values must use the Original version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAPHMTempTrnRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowDeleted(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before deletion. An exception thrown by a handler propagates out of the
                ' Delete call.
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAPHMTempTrnRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAPHMTempTrnRowDeleting(Me, New BoAAAPHMTempTrnRowChangeEvent(CType(e.Row,BoAAAPHMTempTrnRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAPHMTempTrnRow(ByVal row As BoAAAPHMTempTrnRow)
                ' Rows.Remove detaches the row outright rather than leaving it in the Deleted
                ' state, so later change tracking does not record it as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the XML Schema complex type that describes this table to the XML
                ' serializer. Content is left as lax wildcards, and two fixed attributes identify
                ' the dataset namespace and table type.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new dataset instance is created only to read its namespace and its
                ' serializable schema.
                Dim ds As DsProGenBo = New DsProGenBo()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard accepts any number of XSD-namespace elements, from zero
                ' upward. Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one diffgram element. MinOccurs is 1, and
                ' MaxOccurs keeps its default of 1.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed values let a reader match the serialized content to this dataset
                ' namespace and to the table type named below.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAPHMTempTrnDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' When the schema set already holds schemas for the same target namespace, they
                ' are compared byte by byte so that an identical dataset schema is not added
                ' twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1, and that copy is reused
                        ' for every candidate comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is truncated before each candidate is written, so bytes from the
                            ' previous candidate cannot leak into the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips candidates that cannot be identical
                            ' before any bytes are read.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together while their bytes match. The loop
                                ' stops at the first differing byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so the type is
                                ' returned without adding the schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every path, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace exists, or when none of the
                ' existing ones is byte-identical. In the second case the new schema is added
                ' alongside the existing ones for that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LorvoVexNavTwrrHstDataTable
            Inherits Global.System.Data.TypedTableBase(Of LorvoVexNavTwrrHstRow)
            
            ''' <summary>
            ''' Creates an empty standalone table named LorvoVexNavTwrrHst and builds its columns.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "LorvoVexNavTwrrHst"
                ' BeginInit and EndInit wrap the column setup in InitClass so that the table is
                ' initialized as a unit.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source table
                ' overrides its dataset's value. Otherwise the new table keeps inheriting them
                ' from whichever dataset it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name strings rather than by object
                ' reference.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base deserialization constructor restores the columns from the serialized
                ' data, and InitVars then binds the typed column fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qFundCodeColumn() As Global.System.Data.DataColumn
                Get
                    ' Each column accessor returns the field bound by InitVars. It yields Nothing
                    ' if no column with the expected name existed when the fields were bound.
                    Return Me.columnqFundCode
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LastValueDateColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLastValueDate
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CostColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCost
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property AccMVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnAccMV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IncomeWDLColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIncomeWDL
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LVNAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLVNAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LVCapitalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLVCapital
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRColumn() As Global.System.Data.DataColumn
                Get
                    ' As with the other accessors, the column returned here can be used with row
                    ' indexers, sorts or filter expressions rather than relying on its name
                    ' string.
                    Return Me.columnTWRR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetTWRRColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetTWRR
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property TWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ExpensesColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnExpenses
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ImpExpColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnImpExp
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EVGColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEVG
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVLstColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEAVLst
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property EAVTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnEAVTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BVGColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBVG
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVLstColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBAVLst
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property BAVTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnBAVTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CVGColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCVG
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVLstColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCAVLst
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property CAVTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnCAVTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDAV
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DVGColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDVG
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVLstColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDAVLst
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DAVTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDAVTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property NetTWRRPriceColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnNetTWRRPrice
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
                Get
                    ' This is the last column accessor of the table, and like the rest it only
                    ' exposes the field bound by InitVars.
                    Return Me.columnKeyInDate
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
