' Defines part of a typed ADO.NET DataSet: two strongly typed DataTable classes nested in
' dsCALSAVOAccounting, one with five columns whose first three string columns form its primary
' key, and one with per-column accessors for settlement-code data. Typed rows come from NewRow,
' which calls NewRowFromBuilder to build the typed row class. They are filled through ItemArray in
' the column order fixed by InitClass, then added to Rows, where nullability, length and key
' uniqueness are enforced. Every column property reads a field that is set either by InitClass
' when the table is built or by InitVars after cloning or deserialization, so those steps must run
' before the properties are used. The row-change overrides pass each base DataTable notification
' on as a typed event, and GetTypedTableSchema adds the dataset schema to an XmlSchemaSet unless a
' copy that compares equal is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVORateRef
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class BoAAAGLAssetFinGrpCalsavoDataTable
            Inherits TypedTableBase(Of BoAAAGLAssetFinGrpCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting while the row still holds its values, before the delete
            ''' takes effect.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLAssetFinGrpCalsavoRowDeleting As BoAAAGLAssetFinGrpCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted after the delete has happened, so reading the row's current
            ''' values may fail.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event BoAAAGLAssetFinGrpCalsavoRowDeleted As BoAAAGLAssetFinGrpCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that the caller has already built and filled, whereas the other overload
            ''' builds the row from separate values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddBoAAAGLAssetFinGrpCalsavoRow(ByVal row As BoAAAGLAssetFinGrpCalsavoRow)
                ' The row must come from NewBoAAAGLAssetFinGrpCalsavoRow on this table. A row that
                ' already belongs to a table cannot be added.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call, taking the two key parts that come from
            ''' parent rows out of those parent rows rather than as plain strings.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddBoAAAGLAssetFinGrpCalsavoRow(ByVal parentBoAAAGLChartCalsavoRowByFK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo As BoAAAGLChartCalsavoRow, ByVal qAssetAccType As String, ByVal parentaaDORDAVIOFinGrouping3CalsavoRowByFK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo As aaDORDAVIOFinGrouping3CalsavoRow, ByVal KeyInDate As Date, ByVal KeyInBy As String) As BoAAAGLAssetFinGrpCalsavoRow
                ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
                ' succeeds.
                Dim rowBoAAAGLAssetFinGrpCalsavoRow As BoAAAGLAssetFinGrpCalsavoRow = CType(Me.NewRow,BoAAAGLAssetFinGrpCalsavoRow)
                ' Slots follow the column order set in InitClass: 0 qGLCode, 1 qAssetAccType, 2
                ' qRptGrp3ID, 3 KeyInDate, 4 KeyInBy; slots 0 and 2 start empty and are filled
                ' from the parents below.
                Dim columnValuesArray() As Object = New Object() {Nothing, qAssetAccType, Nothing, KeyInDate, KeyInBy}
                ' If this parent is Nothing, slot 0 stays Nothing, the row takes the column
                ' default, and the add fails because qGLCode does not allow nulls.
                If (Not (parentBoAAAGLChartCalsavoRowByFK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo) Is Nothing) Then
                    ' Copies the parent row's first column value; for example, a parent whose
                    ' first column holds "100200" gives qGLCode "100200", which fits the
                    ' 6-character limit.
                    columnValuesArray(0) = parentBoAAAGLChartCalsavoRowByFK_BoAAAGLAssetFinGrpCalsavo_BoAAAGLChartCalsavo(0)
                End If
                ' The same rule applies to slot 2: a missing parent leaves qRptGrp3ID empty and
                ' the add is rejected.
                If (Not (parentaaDORDAVIOFinGrouping3CalsavoRowByFK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo) Is Nothing) Then
                    ' qRptGrp3ID takes the first column value of this second parent row and must
                    ' fit in 15 characters.
                    columnValuesArray(2) = parentaaDORDAVIOFinGrouping3CalsavoRowByFK_BoAAAGLAssetFinGrpCalsavo_aaDORDAVIOFinGrouping3Calsavo(0)
                End If
                ' Values are checked as they are assigned; for example, a qAssetAccType of "ABCD"
                ' exceeds the 3-character limit and throws here, before the row reaches the table.
                rowBoAAAGLAssetFinGrpCalsavoRow.ItemArray = columnValuesArray
                ' Adding the row enforces the not-null rules and the three-column primary key, so
                ' a duplicate key combination throws and the row is not added.
                Me.Rows.Add(rowBoAAAGLAssetFinGrpCalsavoRow)
                ' The returned row is already attached to the table, so later edits to it are
                ' tracked as changes.
                Return rowBoAAAGLAssetFinGrpCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks a row up by its full primary key; all three parts must be given.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqGLCodeqAssetAccTypeqRptGrp3ID(ByVal qGLCode As String, ByVal qAssetAccType As String, ByVal qRptGrp3ID As String) As BoAAAGLAssetFinGrpCalsavoRow
                ' The array order must match the key column order set in InitClass; Find returns
                ' Nothing when no row has that combination.
                Return CType(Me.Rows.Find(New Object() {qGLCode, qAssetAccType, qRptGrp3ID}),BoAAAGLAssetFinGrpCalsavoRow)
            End Function
            
            ''' <summary>
            ''' A table copied from this one keeps its columns but not its typed column fields,
            ''' which are rebuilt here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone creates the new table through CreateInstance, so this cast to the
                ' typed table holds.
                Dim cln As BoAAAGLAssetFinGrpCalsavoDataTable = CType(MyBase.Clone,BoAAAGLAssetFinGrpCalsavoDataTable)
                ' Without this call, the copy's column fields would stay Nothing because the copy
                ' never runs InitClass.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone and Copy create the typed class instead
            ''' of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New BoAAAGLAssetFinGrpCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds the column fields to columns that already exist, looking them up by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' A name that is not in the collection gives Nothing, so renaming a column in
                ' InitClass without changing it here breaks the matching property.
                Me.columnqGLCode = MyBase.Columns("qGLCode")
                Me.columnqAssetAccType = MyBase.Columns("qAssetAccType")
                Me.columnqRptGrp3ID = MyBase.Columns("qRptGrp3ID")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Builds the schema once, on first construction; the order in which columns are added
            ''' fixes their ordinal positions.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' This column becomes ordinal 0, which is the slot that
                ' AddBoAAAGLAssetFinGrpCalsavoRow fills from the first parent row.
                Me.columnqGLCode = New DataColumn("qGLCode", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqGLCode)
                Me.columnqAssetAccType = New DataColumn("qAssetAccType", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqAssetAccType)
                Me.columnqRptGrp3ID = New DataColumn("qRptGrp3ID", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp3ID)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this unique constraint the table's primary key over qGLCode,
                ' qAssetAccType and qRptGrp3ID, in that order, which is what Rows.Find relies on.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqGLCode, Me.columnqAssetAccType, Me.columnqRptGrp3ID}, true))
                Me.columnqGLCode.AllowDBNull = false
                ' A string longer than this limit is rejected when it is assigned to the column.
                Me.columnqGLCode.MaxLength = 6
                Me.columnqAssetAccType.AllowDBNull = false
                Me.columnqAssetAccType.MaxLength = 3
                Me.columnqRptGrp3ID.AllowDBNull = false
                Me.columnqRptGrp3ID.MaxLength = 15
                ' KeyInDate must always be given, because a Date column here has no null fallback
                ' and no length limit.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row that carries this table's schema; it joins the table only
            ''' through AddBoAAAGLAssetFinGrpCalsavoRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewBoAAAGLAssetFinGrpCalsavoRow() As BoAAAGLAssetFinGrpCalsavoRow
                Return CType(Me.NewRow,BoAAAGLAssetFinGrpCalsavoRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this every time it creates a row, which is why NewRow always returns
            ''' the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New BoAAAGLAssetFinGrpCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table uses, so that class can be used
            ''' for the rows it creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(BoAAAGLAssetFinGrpCalsavoRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so listeners on the untyped RowChanged event see the
            ''' change before listeners on the typed event.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' This checks the backing field that VB creates for the event, so no event
                ' arguments are built when no handler is attached.
                If (Not (Me.BoAAAGLAssetFinGrpCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLAssetFinGrpCalsavoRowChanged(Me, New BoAAAGLAssetFinGrpCalsavoRowChangeEvent(CType(e.Row,BoAAAGLAssetFinGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.BoAAAGLAssetFinGrpCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLAssetFinGrpCalsavoRowChanging(Me, New BoAAAGLAssetFinGrpCalsavoRowChangeEvent(CType(e.Row,BoAAAGLAssetFinGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the deleted notification with the row cast to its typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.BoAAAGLAssetFinGrpCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLAssetFinGrpCalsavoRowDeleted(Me, New BoAAAGLAssetFinGrpCalsavoRowChangeEvent(CType(e.Row,BoAAAGLAssetFinGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Forwards the deleting notification while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.BoAAAGLAssetFinGrpCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent BoAAAGLAssetFinGrpCalsavoRowDeleting(Me, New BoAAAGLAssetFinGrpCalsavoRowChangeEvent(CType(e.Row,BoAAAGLAssetFinGrpCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Detaches the row from the table at once instead of marking it Deleted, so the
            ''' removal is not recorded as a pending change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveBoAAAGLAssetFinGrpCalsavoRow(ByVal row As BoAAAGLAssetFinGrpCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table when it is serialized on its own, and
            ''' makes sure the dataset schema is in the set that is passed in.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new dataset instance is created only to get its namespace and its schema.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' Lets the type hold zero or more elements from the XML Schema namespace, such as
                ' an inline schema, processed laxly.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one element from the diffgram namespace, which carries the row
                ' data.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                ' The fixed tableTypeName value tells the reader which typed table class to
                ' rebuild.
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "BoAAAGLAssetFinGrpCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' The set may already hold schemas under this target namespace, for example when
                ' other tables of the same dataset were processed first.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The dataset schema is written to bytes once and then compared with each
                        ' candidate already in the set.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' The same stream is reused for each candidate, so it is emptied
                            ' before the next schema is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas whose written lengths differ cannot match, so the byte
                            ' comparison is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Moves both streams forward one byte at a time and stops at the
                                ' end of s1 or at the first byte pair that differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned without adding dsSchema a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on both the early return and any exception, so both memory streams
                        ' are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema under this namespace was found or none of them compared
                ' equal.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOSettlementCodeCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOSettlementCodeCalsavoRow)
            
            ''' <summary>
            ''' Creates an empty table with its schema, for use on its own or inside the dataset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOSettlementCodeCalsavo"
                ' BeginInit and EndInit wrap InitClass so the columns and constraints it defines
                ' are applied as one setup step.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies the per-table settings of an existing table; table.DataSet must not be
            ''' Nothing, because each comparison below reads from it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Copies the setting only when it differs from the dataset's, so a table that
                ' matched its dataset keeps inheriting that dataset's value.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Compares cultures by name; for example, an "en-US" table in a dataset that is
                ' also "en-US" keeps inheriting its locale.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because the dataset holds
                ' no value for them to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Used during deserialization: the base restores columns and rows, and InitVars then
            ''' binds the column fields, because InitClass is not run here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Like the other column properties below, this returns Nothing until InitClass or
            ''' InitVars has set the field.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleCodeColumn() As DataColumn
                Get
                    Return Me.columnqSettleCode
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qSettleTypeColumn() As DataColumn
                Get
                    Return Me.columnqSettleType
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
            Public ReadOnly Property BrokerageBasisColumn() As DataColumn
                Get
                    Return Me.columnBrokerageBasis
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaximumColumn() As DataColumn
                Get
                    Return Me.columnMaximum
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MaximumLSColumn() As DataColumn
                Get
                    Return Me.columnMaximumLS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinimumColumn() As DataColumn
                Get
                    Return Me.columnMinimum
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property MinimumLSColumn() As DataColumn
                Get
                    Return Me.columnMinimumLS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Fix1Column() As DataColumn
                Get
                    Return Me.columnFix1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Amt1Column() As DataColumn
                Get
                    Return Me.columnAmt1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Rate1Column() As DataColumn
                Get
                    Return Me.columnRate1
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Fix2Column() As DataColumn
                Get
                    Return Me.columnFix2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Amt2Column() As DataColumn
                Get
                    Return Me.columnAmt2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Rate2Column() As DataColumn
                Get
                    Return Me.columnRate2
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Fix3Column() As DataColumn
                Get
                    Return Me.columnFix3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Amt3Column() As DataColumn
                Get
                    Return Me.columnAmt3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Rate3Column() As DataColumn
                Get
                    Return Me.columnRate3
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Fix4Column() As DataColumn
                Get
                    Return Me.columnFix4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Amt4Column() As DataColumn
                Get
                    Return Me.columnAmt4
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property Rate4Column() As DataColumn
                Get
                    Return Me.columnRate4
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
            
            ''' <summary>
            ''' Hidden from designer property grids; the count comes from Rows, so it also includes
            ''' rows marked Deleted that have not yet been accepted.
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
            ''' An index outside 0 to Count - 1 throws from Rows(index); the cast assumes that every
            ''' row in the table is of the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOSettlementCodeCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOSettlementCodeCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
