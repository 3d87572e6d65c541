' Defines typed tables nested in the dsCALSAVOGeneral DataSet. The first stores pairs of qRptName
' and sp_Name strings, with the pair as its primary key. The second exposes LimitType,
' ABFCorpEvent, LimitPercentage, KeyInDate and KeyInBy columns. Each table keeps its DataColumn
' objects in fields that its typed properties return, and InitVars looks them up again by name
' whenever a clone or deserialization rebuilds the columns. NewRowFromBuilder makes NewRow produce
' the typed row class, which is what lets the casts in the add, lookup and event code succeed. The
' OnRow overrides pass base row notifications on as typed events, and GetTypedTableSchema builds
' the XML schema type for the first table.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace RS_Setting
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIORptDataDependencyListDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIORptDataDependencyListRow)
            
            ''' <summary>
            ''' Deserialization constructor: the base constructor rebuilds columns, constraints and
            ''' rows from the serialized data. The cached column fields are still empty at that
            ''' point, so the call that follows binds them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' Must come before InitVars, because the Columns collection only exists once the
                ' base constructor has restored it.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the cached qRptName column. This is useful for building expressions, sorts
            ''' or bindings without spelling out the column name.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRptName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property sp_NameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnsp_Name
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows that are marked Deleted but not yet accepted, so it can
            ''' be larger than the number of live rows. Browsable(false) keeps this property out of
            ''' designer property grids.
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
            ''' Indexes by position in Rows. An index below zero or at or past Count throws, and
            ''' rows in the Deleted state are still returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIORptDataDependencyListRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIORptDataDependencyListRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised by the OnRowChanging,
            ''' OnRowChanged, OnRowDeleting and OnRowDeleted overrides below. Handlers receive the
            ''' row already cast to aaDORDAVIORptDataDependencyListRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowChanging As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowChanged As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowDeleting As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIORptDataDependencyListRowDeleted As aaDORDAVIORptDataDependencyListRowChangeEventHandler
            
            ''' <summary>
            ''' The row must have been made by this table's NewRow and must not already be attached.
            ''' Otherwise Rows.Add throws, and a key pair that is already present throws a
            ''' ConstraintException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIORptDataDependencyListRow(ByVal row As aaDORDAVIORptDataDependencyListRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIORptDataDependencyListRow(ByVal qRptName As String, ByVal sp_Name As String) As aaDORDAVIORptDataDependencyListRow
                ' NewRow returns a detached row with this table's schema. The cast succeeds
                ' because NewRowFromBuilder creates the typed row class.
                Dim rowaaDORDAVIORptDataDependencyListRow As aaDORDAVIORptDataDependencyListRow = CType(Me.NewRow,aaDORDAVIORptDataDependencyListRow)
                ' Values are assigned by position, so the array must follow column order: qRptName
                ' first, then sp_Name.
                Dim columnValuesArray() As Object = New Object() {qRptName, sp_Name}
                rowaaDORDAVIORptDataDependencyListRow.ItemArray = columnValuesArray
                ' Adding the row checks the primary key and the non-null and length rules. For
                ' example, adding ("R1","spA") twice fails on the second call, while ("R1","spB")
                ' is accepted.
                Me.Rows.Add(rowaaDORDAVIORptDataDependencyListRow)
                Return rowaaDORDAVIORptDataDependencyListRow
            End Function
            
            ''' <summary>
            ''' Looks up one row by its two-part primary key, with the values in key column order.
            ''' It returns Nothing when no row matches.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptNamesp_Name(ByVal qRptName As String, ByVal sp_Name As String) As aaDORDAVIORptDataDependencyListRow
                Return CType(Me.Rows.Find(New Object() {qRptName, sp_Name}),aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone copies the schema into a fresh instance obtained from
                ' CreateInstance. InitVars then points the clone's cached column fields at the
                ' clone's own columns, so its typed properties do not hand back columns belonging
                ' to this table.
                Dim cln As aaDORDAVIORptDataDependencyListDataTable = CType(MyBase.Clone,aaDORDAVIORptDataDependencyListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Called by the base class whenever it needs an empty table of the same typed
                ' class, for example during Clone or Copy.
                Return New aaDORDAVIORptDataDependencyListDataTable()
            End Function
            
            ''' <summary>
            ''' Looks the columns up by name in the existing Columns collection. If a column is
            ''' missing, the indexer gives Nothing, and the typed accessors for that column then
            ''' return Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnqRptName = MyBase.Columns("qRptName")
                Me.columnsp_Name = MyBase.Columns("sp_Name")
            End Sub
            
            ''' <summary>
            ''' Builds the schema from scratch: it creates and adds both string columns, then
            ''' applies the key and the value rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnqRptName = New Global.System.Data.DataColumn("qRptName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptName)
                Me.columnsp_Name = New Global.System.Data.DataColumn("sp_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsp_Name)
                ' The final True makes this unique constraint the primary key, which Rows.Find and
                ' FindByqRptNamesp_Name depend on. Uniqueness applies to the pair, not to either
                ' column alone.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqRptName, Me.columnsp_Name}, true))
                ' Both key parts are required, and a null value is rejected when the row is added.
                ' Strings longer than MaxLength throw on assignment, so a 51-character qRptName is
                ' refused, as is a 151-character sp_Name.
                Me.columnqRptName.AllowDBNull = false
                Me.columnqRptName.MaxLength = 50
                Me.columnsp_Name.AllowDBNull = false
                Me.columnsp_Name.MaxLength = 150
            End Sub
            
            ''' <summary>
            ''' Creates a detached typed row. It joins the table only after it is passed to
            ''' AddaaDORDAVIORptDataDependencyListRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIORptDataDependencyListRow() As aaDORDAVIORptDataDependencyListRow
                Return CType(Me.NewRow,aaDORDAVIORptDataDependencyListRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this hook for every row it creates. Returning the typed row class
            ''' here is what makes every CType to aaDORDAVIORptDataDependencyListRow in this table
            ''' valid.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIORptDataDependencyListRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type this table holds. Rows built by
            ''' NewRowFromBuilder are of that type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIORptDataDependencyListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base handling and the untyped RowChanged event come first. The typed event is
                ' raised only when a handler is attached, so no event argument object is allocated
                ' when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIORptDataDependencyListRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptDataDependencyListRowChanged(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern for RowChanging. A handler that throws here aborts the change
                ' before it is committed to the row.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIORptDataDependencyListRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptDataDependencyListRowChanging(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised after a row is marked Deleted. The row is still reachable, but reading
                ' its current values at this point throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIORptDataDependencyListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptDataDependencyListRowDeleted(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before a deletion takes effect, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIORptDataDependencyListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIORptDataDependencyListRowDeleting(Me, New aaDORDAVIORptDataDependencyListRowChangeEvent(CType(e.Row,aaDORDAVIORptDataDependencyListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove deletes the row and accepts the change immediately. The removal
            ''' therefore leaves no pending delete for a later update pass; use the row's Delete
            ''' method when one is needed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIORptDataDependencyListRow(ByVal row As aaDORDAVIORptDataDependencyListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type for this table: a sequence that allows any XML Schema content
            ''' and requires a diffgram element, plus fixed attributes carrying the DataSet
            ''' namespace and the table type name. The DataSet schema is added to xs only when no
            ''' byte-identical schema with the same target namespace is already there.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' MinOccurs of zero and MaxOccurs of Decimal.MaxValue mean the embedded schema
                ' content is optional and may repeat without limit.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element is required, with no upper bound set here.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIORptDataDependencyListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' If the set already holds schemas for this namespace, each one is compared with
                ' the DataSet schema before adding, so the same schema is not registered twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Writes the DataSet schema once. Each candidate is written to s2 and
                        ' compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Clears the output of the previous candidate before writing the next
                            ' one.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Only schemas of equal length can match. For example, with both
                            ' streams at 4000 bytes, the inner loop reads byte pairs until the
                            ' first mismatch or the end.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' The position reaches the length only if every byte matched. In
                                ' that case the schema is already present, and the type is
                                ' returned without adding it again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed whether a match returned early or the loop ran
                        ' out of candidates.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when there is no schema for this namespace or no byte-identical one, so
                ' the DataSet schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOPriceChangeLimitCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOPriceChangeLimitCalsavoRow)
            
            ''' <summary>
            ''' Sets the table name before the columns are defined. BeginInit and EndInit around
            ''' InitClass hold back constraint and expression checks until the whole column set
            ''' exists.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOPriceChangeLimitCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing untyped table, but not its columns or
            ''' rows. The source table must belong to a DataSet, because each comparison reads
            ''' table.DataSet.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only where the source overrides
                ' its DataSet's value. Settings the source merely inherited stay inherited here.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name: en-US against en-US counts as equal, and
                ' en-US against de-DE is copied.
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
            ''' Deserialization constructor: the base constructor restores the columns and rows, and
            ''' then InitVars binds the cached column fields to them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each of the five column properties returns the DataColumn held in its field. That is
            ''' the column found by name, or Nothing if it was absent when InitVars ran.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitTypeColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLimitType
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ABFCorpEventColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnABFCorpEvent
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property LimitPercentageColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnLimitPercentage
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
            ''' Includes rows in the Deleted state until changes are accepted.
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
            ''' Positional access cast to the typed row. An out-of-range index throws, and deleted
            ''' rows are still returned.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOPriceChangeLimitCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOPriceChangeLimitCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row events for this table. Handlers must match
            ''' aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowChanging As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOPriceChangeLimitCalsavoRowChanged As aaDORDAVIOPriceChangeLimitCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
