' Defines strongly typed tables nested in the dsCALSAVOGeneral DataSet, so callers read and write
' rows as typed objects rather than untyped DataRow values. In the first table, construction runs
' InitClass between BeginInit and EndInit to build two required string columns and a composite
' primary key, while InitVars re-binds the cached column fields when the columns already exist, as
' after Clone or deserialization. Row change and delete notifications from the base DataTable are
' re-raised as typed events after the base handling runs. A shared schema provider describes the
' table to XML serialization by pointing at the whole DataSet schema, and adds that schema to a
' schema set only when no byte-identical copy is already there. The second table follows the same
' constructor, accessor and event pattern for its own columns.
Imports System.ComponentModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIORptDataDependencyListDataTable
            Inherits TypedTableBase(Of aaDORDAVIORptDataDependencyListRow)
            
            ''' <summary>
            ''' Cached reference to the qRptName column, set by InitClass on construction and by
            ''' InitVars after Clone or deserialization, so the typed accessors avoid a lookup by
            ''' name.
            ''' </summary>
            Private columnqRptName As DataColumn
            
            ''' <summary>
            ''' Cached reference to the sp_Name column, kept in step with columnqRptName by the same
            ''' two methods.
            ''' </summary>
            Private columnsp_Name As DataColumn
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIORptDataDependencyList"
                ' BeginInit and EndInit bracket InitClass so the columns and the unique constraint
                ' are added as one initialization batch.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table but adds no columns, so both
            ''' column fields stay Nothing until InitVars runs.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Requires table.DataSet to be set; for a table outside any DataSet this line
                ' throws NullReferenceException. Only settings that differ from the DataSet's are
                ' copied, so matching ones keep being inherited.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, such as "en-US" against "en-GB",
                ' not by object identity.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' DataSet-level counterpart to inherit from.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data, and InitVars
                ' then points the cached fields at them; without that call the column properties
                ' would return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached column for use in expressions, sorting or binding; it is Nothing
            ''' if InitVars found no column by that name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptNameColumn() As DataColumn
                Get
                    Return Me.columnqRptName
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sp_NameColumn() As DataColumn
                Get
                    Return Me.columnsp_Name
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids. The count comes from the Rows collection, so it
            ''' still includes rows marked Deleted until AcceptChanges removes them.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' The cast always succeeds because NewRowFromBuilder makes every row of this typed
            ''' class; an out-of-range index throws from the Rows collection.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptDataDependencyListRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptDataDependencyListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Each of the four events passes the row already cast to the typed class, together
            ''' with the DataRowAction taken from the base event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowChanging As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowChanged As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowDeleting As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowDeleted As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached and created by this table, normally through
            ''' NewaaDORDAVIORptDataDependencyListRow. A row whose key pair already exists is
            ''' rejected by Constraint1.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptDataDependencyListRow(ByVal row As aaDORDAVIORptDataDependencyListRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Values are assigned through ItemArray in column order, so ("RptA", "spGetA") sets
            ''' qRptName to "RptA" and sp_Name to "spGetA". Adding that same pair a second time
            ''' fails on the unique constraint before the row is returned.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptDataDependencyListRow(ByVal qRptName As String, ByVal sp_Name As String) As aaDORDAVIORptDataDependencyListRow
                Dim rowaaDORDAVIORptDataDependencyListRow As aaDORDAVIORptDataDependencyListRow = CType(Me.NewRow,aaDORDAVIORptDataDependencyListRow)
                Dim columnValuesArray() As Object = New Object() {qRptName, sp_Name}
                rowaaDORDAVIORptDataDependencyListRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIORptDataDependencyListRow)
                Return rowaaDORDAVIORptDataDependencyListRow
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptNamesp_Name(ByVal qRptName As String, ByVal sp_Name As String) As aaDORDAVIORptDataDependencyListRow
                ' Works because InitClass marks the two columns as the primary key; the key values
                ' must be given in the order qRptName, sp_Name, and the result is Nothing when no
                ' row matches.
                Return CType(Me.Rows.Find(New Object() {qRptName, sp_Name}),aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' After the base copy, InitVars rebinds the cached column fields to the clone's
                ' own Columns collection by name, so the clone's accessors return its columns.
                Dim cln As aaDORDAVIORptDataDependencyListDataTable = CType(MyBase.Clone,aaDORDAVIORptDataDependencyListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this when it needs a new empty table, as in Clone, so the
                ' result is this typed class rather than a plain DataTable.
                Return New aaDORDAVIORptDataDependencyListDataTable()
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The string indexer returns Nothing for a name that is not present, so a missing
                ' column leaves its field Nothing instead of throwing.
                Me.columnqRptName = MyBase.Columns("qRptName")
                Me.columnsp_Name = MyBase.Columns("sp_Name")
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Both columns hold strings and map to XML elements; Nothing means no default
                ' value.
                Me.columnqRptName = New DataColumn("qRptName", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptName)
                Me.columnsp_Name = New DataColumn("sp_Name", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsp_Name)
                ' The final true makes Constraint1 the table's primary key, so only the pair must
                ' be unique: ("R1", "sp1") and ("R1", "sp2") can coexist, but a second ("R1",
                ' "sp1") is rejected.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptName, Me.columnsp_Name}, true))
                ' As key columns, both are required and length-limited: up to 50 characters for
                ' qRptName and up to 150 for sp_Name.
                Me.columnqRptName.AllowDBNull = false
                Me.columnqRptName.MaxLength = 50
                Me.columnsp_Name.AllowDBNull = false
                Me.columnsp_Name.MaxLength = 150
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptDataDependencyListRow() As aaDORDAVIORptDataDependencyListRow
                ' The new row has the table's schema but stays detached until it is passed to
                ' AddaaDORDAVIORptDataDependencyListRow.
                Return CType(Me.NewRow,aaDORDAVIORptDataDependencyListRow)
            End Function
            
            ''' <summary>
            ''' NewRow goes through this override, which is why the CType casts to the typed row
            ''' elsewhere in the class succeed.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New aaDORDAVIORptDataDependencyListRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table produces.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so untyped RowChanged subscribers are notified
                ' before the typed event is raised.
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIORptDataDependencyListRowChanged(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change is committed, with the same ordering of base handler
                ' first, then the typed event.
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIORptDataDependencyListRowChanging(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Raised after the delete, when the row's state is already Deleted.
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIORptDataDependencyListRowDeleted(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised before the row is marked deleted, so handlers still see its current
                ' values.
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIORptDataDependencyListRowDeleting(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptDataDependencyListRow(ByVal row As aaDORDAVIORptDataDependencyListRow)
                ' Rows.Remove takes the row out of the table entirely, unlike Delete, so no
                ' Deleted row is left for a later update to act on.
                Me.Rows.Remove(row)
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                ' The schema provider named in XmlSchemaProviderAttribute: it returns a complex
                ' type for this table and makes sure the DataSet schema is present in xs.
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                ' The content model is any number of elements from the XML Schema namespace,
                ' followed by at least one element from the diffgram namespace, both processed
                ' laxly.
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
                ' The fixed namespace and tableTypeName attributes identify which DataSet
                ' namespace and which typed table the serialized content belongs to.
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORptDataDependencyListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' When xs already holds schemas for the same target namespace, each one is
                ' compared byte for byte with this DataSet's schema to avoid adding a duplicate.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is truncated for every candidate so that no bytes from an earlier
                            ' schema remain in it.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas that serialize to different lengths cannot be identical, so
                            ' the byte scan is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while their bytes match; the loop stops at
                                ' the end of s1 or at the first differing byte.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched, so an identical
                                ' schema is already in xs and the type is returned without adding
                                ' another.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schemas for the namespace or none of them matched byte
                ' for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOPriceChangeLimitCalsavoRow)
            
            ''' <summary>
            ''' Same construction sequence as the first table, using this table's own name.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOPriceChangeLimitCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the settings that differ from the source table's DataSet, and requires
            ''' that DataSet to be set, as in the first table's Friend constructor.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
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
            
            ''' <summary>
            ''' Rebinds the cached column fields after the base class restores the serialized
            ''' columns.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column accessor returns a cached field rather than looking the column up by
            ''' name on every call.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As DataColumn
                Get
                    Return Me.columnLimitType
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ABFCorpEventColumn() As DataColumn
                Get
                    Return Me.columnABFCorpEvent
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitPercentageColumn() As DataColumn
                Get
                    Return Me.columnLimitPercentage
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInDateColumn() As DataColumn
                Get
                    Return Me.columnKeyInDate
                End Get
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property KeyInByColumn() As DataColumn
                Get
                    Return Me.columnKeyInBy
                End Get
            End Property
            
            ''' <summary>
            ''' Counts every entry in Rows, including rows marked Deleted and not yet accepted.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Casts the row at the given index to the typed row class; an out-of-range index
            ''' throws.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPriceChangeLimitCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOPriceChangeLimitCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Carries the typed row and its action, the same way as the first table's RowChanging
            ''' event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowChanging As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
