' Defines two typed tables inside dsCALSAVOAccounting: one keyed by a report-group id with a
' description and who/when columns, and one holding a GL code, an asset account type, a
' report-group id and the same who/when columns. Typed Add overloads get a row from NewRow, which
' goes through NewRowFromBuilder so the row comes back as the typed class, fill it and attach it
' to Rows. The column fields are bound in one of two ways: InitClass creates the columns and
' constraints on a new table, and InitVars looks up columns that already exist after Clone or
' deserialization. The typed column accessors depend on one of these having run. Row notifications
' go to the base DataTable first and are then raised again as typed events, but only when a
' handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOFinGrouping3CalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOFinGrouping3CalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging with the row cast to the typed row class and the same
        ''' DataRowAction the base event carried.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGrouping3CalsavoRowChanging As aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGrouping3CalsavoRowChanged As aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGrouping3CalsavoRowDeleting As aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGrouping3CalsavoRowDeleted As aaDORDAVIOFinGrouping3CalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFinGrouping3CalsavoRow(ByVal row As aaDORDAVIOFinGrouping3CalsavoRow)
            ' Rows.Add enforces the table's rules at this point, so a null or duplicate
            ' qRptGrp3ID, or a string over its MaxLength, fails here and the row is not added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFinGrouping3CalsavoRow(ByVal qRptGrp3ID As String, ByVal RptGrp3Desc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFinGrouping3CalsavoRow
            ' NewRow gives a detached row that is already the typed class, because
            ' NewRowFromBuilder is overridden below.
            Dim rowaaDORDAVIOFinGrouping3CalsavoRow As aaDORDAVIOFinGrouping3CalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGrouping3CalsavoRow)
            ' The array order must match the order in which InitClass adds the columns:
            ' qRptGrp3ID, RptGrp3Desc, KeyInDate, KeyInBy. Swapping two String arguments would
            ' silently store each value in the other column.
            Dim columnValuesArray() As Object = New Object() {qRptGrp3ID, RptGrp3Desc, KeyInDate, KeyInBy}
            rowaaDORDAVIOFinGrouping3CalsavoRow.ItemArray = columnValuesArray
            ' Called with ("G01", "Cash", today, "ops") when a row keyed "G01" already exists,
            ' this Add fails on Constraint1, and the row built above is never attached.
            Me.Rows.Add(rowaaDORDAVIOFinGrouping3CalsavoRow)
            Return rowaaDORDAVIOFinGrouping3CalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqRptGrp3ID(ByVal qRptGrp3ID As String) As aaDORDAVIOFinGrouping3CalsavoRow
            ' Rows.Find works only on the primary key, which InitClass sets up through
            ' Constraint1. When no row matches, it returns Nothing and the CType passes Nothing
            ' through.
            Return CType(Me.Rows.Find(New Object() {qRptGrp3ID}),aaDORDAVIOFinGrouping3CalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema, but the
            ' copy's column fields are not set yet, so InitVars binds them to the copied columns.
            Dim cln As aaDORDAVIOFinGrouping3CalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGrouping3CalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Clone and Copy build their new table through this, so the result is this typed class
            ' and not a plain DataTable.
            Return New aaDORDAVIOFinGrouping3CalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name, so these names must match the ones in InitClass. A name that
            ' is not found leaves its field as Nothing, and the matching typed accessor then
            ' returns Nothing.
            Me.columnqRptGrp3ID = MyBase.Columns("qRptGrp3ID")
            Me.columnRptGrp3Desc = MyBase.Columns("RptGrp3Desc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls sets the ItemArray order that
            ' AddaaDORDAVIOFinGrouping3CalsavoRow depends on.
            Me.columnqRptGrp3ID = New DataColumn("qRptGrp3ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRptGrp3ID)
            Me.columnRptGrp3Desc = New DataColumn("RptGrp3Desc", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRptGrp3Desc)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final True makes qRptGrp3ID the primary key. FindByqRptGrp3ID depends on this,
            ' and it also rejects a duplicate id when a row is added.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptGrp3ID}, true))
            Me.columnqRptGrp3ID.AllowDBNull = false
            Me.columnqRptGrp3ID.Unique = true
            ' Assigning an id longer than 15 characters is rejected when the value is set, so a
            ' 16-character id never reaches the table.
            Me.columnqRptGrp3ID.MaxLength = 15
            Me.columnRptGrp3Desc.AllowDBNull = false
            Me.columnRptGrp3Desc.MaxLength = 150
            ' KeyInDate may not be null, so a row created through
            ' NewaaDORDAVIOFinGrouping3CalsavoRow needs a date set before it is added.
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 50
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFinGrouping3CalsavoRow() As aaDORDAVIOFinGrouping3CalsavoRow
            ' The row stays detached until it is passed to AddaaDORDAVIOFinGrouping3CalsavoRow.
            ' Until then, the uniqueness and not-null rules are not checked against the table.
            Return CType(Me.NewRow,aaDORDAVIOFinGrouping3CalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this to build each row. Without it, the CType in
            ' NewaaDORDAVIOFinGrouping3CalsavoRow and the Add overload would fail.
            Return New aaDORDAVIOFinGrouping3CalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds, so the arrays it creates for rows use
            ' the typed class.
            Return GetType(aaDORDAVIOFinGrouping3CalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call runs first, so plain DataTable RowChanged subscribers are notified
            ' before typed subscribers. The Nothing check skips building the event object when no
            ' typed handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.aaDORDAVIOFinGrouping3CalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGrouping3CalsavoRowChanged(Me, New aaDORDAVIOFinGrouping3CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping3CalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is applied, so handlers of the typed Changing event see the
            ' row before the new values are in place.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFinGrouping3CalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGrouping3CalsavoRowChanging(Me, New aaDORDAVIOFinGrouping3CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping3CalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' After a delete, the row's current values can no longer be read, so Deleted handlers
            ' that read fields of e.Row will fail.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFinGrouping3CalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGrouping3CalsavoRowDeleted(Me, New aaDORDAVIOFinGrouping3CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping3CalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFinGrouping3CalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGrouping3CalsavoRowDeleting(Me, New aaDORDAVIOFinGrouping3CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping3CalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFinGrouping3CalsavoRow(ByVal row As aaDORDAVIOFinGrouping3CalsavoRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so a later
            ' change-tracking pass will not see it as a pending delete.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the XML schema type that serialization uses for this table, and makes sure
            ' the whole dataset schema is in the set xs.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The content is described as any number of XML Schema elements, followed by one
            ' required diffgram element. That is the shape a table takes when it is written with
            ' its schema and a diffgram.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the dataset's namespace, so that the table type is
            ' tied to the schema added below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOFinGrouping3CalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Only when xs already has a schema with the same target namespace is a comparison
            ' needed. In that case the schemas are compared byte for byte so that a second,
            ' identical copy is not added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Writes the dataset schema once into s1. Each candidate from xs is written
                    ' into s2 and compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Empties s2 before each candidate, so bytes left over from an earlier
                        ' candidate cannot affect the length or the byte comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' The cheap length check comes first. Schemas of different lengths cannot
                        ' match, so they skip the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first byte that differs or at the end of s1. Reaching
                            ' the end means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An identical schema is already in xs, so the method returns early
                            ' without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return above.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this namespace or none is byte-identical, so the
            ' dataset schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BoAAAGLAssetFinGrpCalsavoDataTable
        Inherits TypedTableBase(Of BoAAAGLAssetFinGrpCalsavoRow)
        
        ''' <summary>
        ''' Backing fields for the column accessors below. They are filled when InitClass runs from
        ''' the parameterless constructor, or by InitVars after deserialization.
        ''' </summary>
        Private columnqGLCode As DataColumn
        
        Private columnqAssetAccType As DataColumn
        
        Private columnqRptGrp3ID As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BoAAAGLAssetFinGrpCalsavo"
            ' BeginInit and EndInit bracket InitClass so the column and constraint setup is
            ' applied as one initialization.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Copies table-level settings from an untyped table, but not its columns or rows.
            ' table.DataSet is read without a check, so the table passed in must belong to a
            ' DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ' dataset's value. A table that uses the dataset's value is left to keep using it.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two culture objects with the same name
            ' count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' binds the fields to those columns; InitClass would try to add the same columns a
            ' second time.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qGLCodeColumn() As DataColumn
            Get
                Return Me.columnqGLCode
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qAssetAccTypeColumn() As DataColumn
            Get
                Return Me.columnqAssetAccType
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRptGrp3IDColumn() As DataColumn
            Get
                Return Me.columnqRptGrp3ID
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
                ' Equals Rows.Count, so rows removed through RemoveBoAAAGLAssetFinGrpCalsavoRow no
                ' longer count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BoAAAGLAssetFinGrpCalsavoRow
            Get
                ' The index is zero-based, and an index outside 0 to Count - 1 throws. The CType
                ' returns the row as the typed class.
                Return CType(Me.Rows(index),BoAAAGLAssetFinGrpCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events for this table. Subscribers get the row already cast to
        ''' BoAAAGLAssetFinGrpCalsavoRow along with the action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLAssetFinGrpCalsavoRowChanging As BoAAAGLAssetFinGrpCalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event BoAAAGLAssetFinGrpCalsavoRowChanged As BoAAAGLAssetFinGrpCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
