' Defines typed table classes nested in the DsProGenBo data set: row events, row removal and XML
' schema provision for BoAAACPExpoHstDataTable, and a full BoAAACPExpoMstDataTable with seven
' columns and a composite key on qFundCode plus qCPCode. The public constructor names the table
' and runs InitClass between BeginInit and EndInit to build columns and constraints. The
' serialization constructor and Clone instead call InitVars, which re-binds the cached column
' fields to columns that already exist. Row notifications pass through the base DataTable
' overrides: each calls the base method first and then raises its typed event only when a handler
' is attached. GetTypedTableSchema is the static hook named by XmlSchemaProvider, which XML
' serialization calls to get the table's schema type and to register the data set's schema in the
' shared schema set.
Option Strict Off
Option Explicit On

Namespace RS_WelneRio
Partial Public Class DsProGenBo
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BoAAACPExpoHstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAACPExpoHstRow)
        
        ''' <summary>
        ''' Calls the base method first so handlers of the untyped RowDeleted event run before the
        ''' typed event, then wraps the row in typed event args; the CType throws
        ''' InvalidCastException if e.Row is not a BoAAACPExpoHstRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' BoAAACPExpoHstRowDeletedEvent is the hidden delegate field Visual Basic creates for
            ' the event; testing it for Nothing skips allocating event args when no handler is
            ' attached.
            If (Not (Me.BoAAACPExpoHstRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoHstRowDeleted(Me, New BoAAACPExpoHstRowChangeEvent(CType(e.Row,BoAAACPExpoHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row is marked deleted, so handlers still see its current values; an
        ''' exception thrown by a handler propagates out of the delete call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAACPExpoHstRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoHstRowDeleting(Me, New BoAAACPExpoHstRowChangeEvent(CType(e.Row,BoAAACPExpoHstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
        ''' deletion stays in the change set for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAACPExpoHstRow(ByVal row As BoAAACPExpoHstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that XML serialization uses for this table and makes sure the
        ''' data set's own schema is in xs exactly once, so the type's namespace can be resolved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsProGenBo = New DsProGenBo()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' which is where an inline schema written ahead of the data would appear.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' In the schema object model a MaxOccurs of Decimal.MaxValue is written out as
            ' unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard must appear once (MinOccurs 1, MaxOccurs left at its default of
            ' 1) and takes the DiffGram element holding the row data; Lax validates content only
            ' where a schema for it is known.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed attribute values let a reader match the XML to this data set's namespace
            ' and to this exact table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BoAAACPExpoHstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A fresh DsProGenBo instance is created only to read its Namespace and its
            ' serializable schema; it is not kept after the method returns.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A comparison is needed only if xs already holds a schema with the same target
            ' namespace; otherwise control falls through to xs.Add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds this data set's schema written once; s2 is reused for each candidate
                ' schema from xs.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write keeps bytes left over from a longer
                        ' earlier candidate from affecting the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first rejects most non-matching schemas cheaply; only
                        ' equal-length serializations are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from both streams and advances both
                            ' positions; for two 5-byte streams that differ at index 2, the loop
                            ' exits with s1.Position at 3, which is short of 5, so that candidate
                            ' is skipped.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read through to its end, the set is taken to hold
                            ' this schema already, and type is returned without adding it again.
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
            ' Reached when xs has no schema for this namespace or none of its schemas matched, so
            ' the data set's schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class BoAAACPExpoMstDataTable
        Inherits Global.System.Data.TypedTableBase(Of BoAAACPExpoMstRow)
        
        ''' <summary>
        ''' Cached references to this table's columns, set either by InitClass when the columns are
        ''' created or by InitVars when they already exist; the typed column accessors below return
        ''' these fields.
        ''' </summary>
        Private columnqFundCode As Global.System.Data.DataColumn
        
        Private columnqCPCode As Global.System.Data.DataColumn
        
        Private columnqProductType As Global.System.Data.DataColumn
        
        Private columnCummAmount As Global.System.Data.DataColumn
        
        Private columnCummBrokerage As Global.System.Data.DataColumn
        
        Private columnKeyInBy As Global.System.Data.DataColumn
        
        Private columnKeyInDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the columns and the primary key constraint
        ''' are built as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAACPExpoMst"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an untyped table but creates no columns and does not
        ''' set the column fields, which stay Nothing until InitVars runs. table.DataSet must not be
        ''' Nothing, because it is read in the comparisons.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' data set's values, so settings the table inherited from its data set are not fixed
            ' as its own.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, meaning the culture name, not by object
            ' identity.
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
        ''' The base constructor restores columns and rows from the serialized data, so InitVars
        ''' only has to look the columns up by name instead of creating them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns its cached field, so after the Friend constructor alone it
        ''' returns Nothing until InitVars has run.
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
        Public ReadOnly Property qCPCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqCPCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qProductTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqProductType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CummBrokerageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCummBrokerage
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KeyInDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeyInDate
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted, because those stay in the collection until
        ''' changes are accepted.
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
        ''' An index outside 0 to Count - 1 throws from the Rows collection; the cast relies on
        ''' NewRowFromBuilder creating BoAAACPExpoMstRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAACPExpoMstRow
            Get
                Return CType(Me.Rows(index),BoAAACPExpoMstRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror RowChanging, RowChanged, RowDeleting and RowDeleted of the
        ''' base table and are raised from the matching On* overrides below.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoMstRowChanging As BoAAACPExpoMstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoMstRowChanged As BoAAACPExpoMstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoMstRowDeleting As BoAAACPExpoMstRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAACPExpoMstRowDeleted As BoAAACPExpoMstRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewBoAAACPExpoMstRow; the base collection throws if the row
        ''' already belongs to a table, and the add also fails if the row breaks the primary key or
        ''' a non-null column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddBoAAACPExpoMstRow(ByVal row As BoAAACPExpoMstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddBoAAACPExpoMstRow(ByVal qFundCode As String, ByVal qCPCode As String, ByVal qProductType As String, ByVal CummAmount As Decimal, ByVal CummBrokerage As Decimal, ByVal KeyInBy As String, ByVal KeyInDate As Date) As BoAAACPExpoMstRow
            Dim rowBoAAACPExpoMstRow As BoAAACPExpoMstRow = CType(Me.NewRow,BoAAACPExpoMstRow)
            ' Values are assigned by position, so their order must match the column order in
            ' InitClass: qFundCode, qCPCode, qProductType, CummAmount, CummBrokerage, KeyInBy,
            ' KeyInDate.
            Dim columnValuesArray() As Object = New Object() {qFundCode, qCPCode, qProductType, CummAmount, CummBrokerage, KeyInBy, KeyInDate}
            ' Passing Nothing for a string lets ItemArray use the column default, which is DBNull
            ' here, so the add fails on a non-null column; a 16-character qFundCode is rejected
            ' because of MaxLength 15.
            rowBoAAACPExpoMstRow.ItemArray = columnValuesArray
            ' Adding a second row with the same qFundCode and qCPCode as an existing row throws
            ' ConstraintException, and in that case no row is returned.
            Me.Rows.Add(rowBoAAACPExpoMstRow)
            Return rowBoAAACPExpoMstRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key set in InitClass, so the values must be given in
        ''' key order, qFundCode then qCPCode; it returns Nothing when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqFundCodeqCPCode(ByVal qFundCode As String, ByVal qCPCode As String) As BoAAACPExpoMstRow
            Return CType(Me.Rows.Find(New Object() {qFundCode, qCPCode}),BoAAACPExpoMstRow)
        End Function
        
        ''' <summary>
        ''' Base Clone copies the schema but not the rows into a new instance made by
        ''' CreateInstance; InitVars then binds the clone's fields to the clone's own columns rather
        ''' than to this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BoAAACPExpoMstDataTable = CType(MyBase.Clone,BoAAACPExpoMstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base Clone and Copy use this factory, so they produce a BoAAACPExpoMstDataTable instead
        ''' of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BoAAACPExpoMstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqFundCode = MyBase.Columns("qFundCode")
            Me.columnqCPCode = MyBase.Columns("qCPCode")
            Me.columnqProductType = MyBase.Columns("qProductType")
            Me.columnCummAmount = MyBase.Columns("CummAmount")
            Me.columnCummBrokerage = MyBase.Columns("CummBrokerage")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnqFundCode = New Global.System.Data.DataColumn("qFundCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqFundCode)
            Me.columnqCPCode = New Global.System.Data.DataColumn("qCPCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCPCode)
            Me.columnqProductType = New Global.System.Data.DataColumn("qProductType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqProductType)
            Me.columnCummAmount = New Global.System.Data.DataColumn("CummAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummAmount)
            Me.columnCummBrokerage = New Global.System.Data.DataColumn("CummBrokerage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCummBrokerage)
            Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            ' The last argument True makes this unique constraint the table's primary key over
            ' (qFundCode, qCPCode), which Find relies on. The key is composite, so rows ("A","X")
            ' and ("A","Y") may both exist, but a second ("A","X") is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFundCode, Me.columnqCPCode}, true))
            ' Both key columns reject DBNull, so every row must have both parts of the key.
            Me.columnqFundCode.AllowDBNull = false
            ' MaxLength applies to string columns only: values longer than 15, 20, 3 and 20
            ' characters are rejected for qFundCode, qCPCode, qProductType and KeyInBy when they
            ' are assigned.
            Me.columnqFundCode.MaxLength = 15
            Me.columnqCPCode.AllowDBNull = false
            Me.columnqCPCode.MaxLength = 20
            Me.columnqProductType.AllowDBNull = false
            Me.columnqProductType.MaxLength = 3
            ' The decimal and date columns have no length limit but must have a value before the
            ' row is added.
            Me.columnCummAmount.AllowDBNull = false
            Me.columnCummBrokerage.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
            Me.columnKeyInDate.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewBoAAACPExpoMstRow() As BoAAACPExpoMstRow
            Return CType(Me.NewRow,BoAAACPExpoMstRow)
        End Function
        
        ''' <summary>
        ''' Because the base NewRow goes through this override, every row the table creates is a
        ''' BoAAACPExpoMstRow, which keeps the casts in NewBoAAACPExpoMstRow, Item and the event
        ''' overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BoAAACPExpoMstRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, consistent with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BoAAACPExpoMstRow)
        End Function
        
        ''' <summary>
        ''' Raised after an add, change or commit has been applied; e.Action tells handlers which of
        ''' these it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BoAAACPExpoMstRowChangedEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoMstRowChanged(Me, New BoAAACPExpoMstRowChangeEvent(CType(e.Row,BoAAACPExpoMstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied; base handlers run first, and an exception thrown by
        ''' any handler propagates to the code that made the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BoAAACPExpoMstRowChangingEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoMstRowChanging(Me, New BoAAACPExpoMstRowChangeEvent(CType(e.Row,BoAAACPExpoMstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so handlers can read its current
        ''' values only through the row's original version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BoAAACPExpoMstRowDeletedEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoMstRowDeleted(Me, New BoAAACPExpoMstRowChangeEvent(CType(e.Row,BoAAACPExpoMstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Handlers run while the row can still be read normally, before its state becomes Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BoAAACPExpoMstRowDeletingEvent) Is Nothing) Then
                RaiseEvent BoAAACPExpoMstRowDeleting(Me, New BoAAACPExpoMstRowChangeEvent(CType(e.Row,BoAAACPExpoMstRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike calling Delete on the row, this leaves no deleted row behind for a later update
        ''' to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveBoAAACPExpoMstRow(ByVal row As BoAAACPExpoMstRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as the Hst table's GetTypedTableSchema; only the fixed
        ''' tableTypeName value differs.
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
            ' The namespace attribute is fixed to the data set's namespace, so both tables report
            ' the same value here.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This name must stay equal to the class name so that the fixed attribute identifies
            ' this table type.
            attribute2.FixedValue = "BoAAACPExpoMstDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already holds a byte-identical copy of the data set schema, for example one
            ' added while building the Hst table type, the method returns early and adds nothing.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Each candidate is written into the same stream after it is emptied, so
                        ' s2 never holds more than one schema at a time.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first unequal pair of bytes or when s1 has
                            ' been fully read, whichever comes first.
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
            ' Adding the schema here means that a later call for either table type finds it in the
            ' comparison above and does not add it again.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
