' Defines typed tables inside the dsCALSAVOAccounting dataset.
' aaDORDAVIOFinGrouping2CalsavoDataTable is a four-column table keyed by qRptGrp2ID, and
' aaDORDAVIOFinGroupingCalsavoDataTable is a second table with the same constructors and its own
' column accessors. A new table builds its columns in InitClass, and column fields are bound once
' at creation; Clone and the serialization constructor rebind them by name through InitVars. Every
' row is created as the typed row class, which lets the indexer, lookup and the row-event
' overrides cast without checks. GetTypedTableSchema supplies the XML schema for serialization and
' adds the dataset schema to a schema set only when no identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_CALSAVOEquity
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOFinGrouping2CalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFinGrouping2CalsavoRow)
            
            ''' <summary>
            ''' Holds the key column. InitClass sets it when the table is created, and InitVars sets
            ''' it again by name after Clone or deserialization. Nothing refreshes it otherwise, so
            ''' code that replaces columns must call InitVars.
            ''' </summary>
            Private columnqRptGrp2ID As DataColumn
            
            Private columnRptGrp2Desc As DataColumn
            
            ''' <summary>
            ''' A Date column. Unlike the three string columns, it has no MaxLength in InitClass.
            ''' </summary>
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOFinGrouping2Calsavo"
                ' InitClass runs between BeginInit and EndInit, so the columns and the unique
                ' constraint are added while the table is in initialization mode, and EndInit then
                ' completes it.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' This constructor takes only table-level settings from an existing table. It does
                ' not call InitClass, so it creates no columns.
                MyBase.New
                Me.TableName = table.TableName
                ' Reads table.DataSet, so the source table must belong to a DataSet or this line
                ' throws a NullReferenceException.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names. For example, "en-US" on both the
                ' table and the dataset means the locale is not copied, and the new table keeps
                ' its default.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, while the three settings
                ' above are copied only where they differ from the owning dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns from the serialized data. InitVars
                ' then points the column fields at those restored columns by name, because
                ' InitClass is not run on this path.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Returns the field bound by InitClass or InitVars. It returns Nothing if InitVars
            ''' found no column with that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp2IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp2ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp2DescColumn() As DataColumn
                Get
                    Return Me.columnRptGrp2Desc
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
                    ' Counts every entry in Rows. This includes rows deleted with Delete whose
                    ' changes have not been accepted, so it can exceed the number of live rows.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping2CalsavoRow
                Get
                    ' The index is zero-based. An index outside 0 to Count-1 makes the Rows
                    ' collection throw before the cast is reached.
                    Return CType(Me.Rows(index),aaDORDAVIOFinGrouping2CalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised only by the OnRow* overrides below. They carry the
            ''' row already cast to aaDORDAVIOFinGrouping2CalsavoRow, together with the change
            ''' action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping2CalsavoRowChanging As aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping2CalsavoRowChanged As aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping2CalsavoRowDeleting As aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping2CalsavoRowDeleted As aaDORDAVIOFinGrouping2CalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFinGrouping2CalsavoRow(ByVal row As aaDORDAVIOFinGrouping2CalsavoRow)
                ' Rows.Add rejects a row that already belongs to a table. It also throws if a
                ' required column is still DBNull, or if qRptGrp2ID duplicates an existing key.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFinGrouping2CalsavoRow(ByVal qRptGrp2ID As String, ByVal RptGrp2Desc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFinGrouping2CalsavoRow
                ' The new row is filled through ItemArray, so the values must follow the column
                ' order set in InitClass: qRptGrp2ID, RptGrp2Desc, KeyInDate, KeyInBy.
                Dim rowaaDORDAVIOFinGrouping2CalsavoRow As aaDORDAVIOFinGrouping2CalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGrouping2CalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qRptGrp2ID, RptGrp2Desc, KeyInDate, KeyInBy}
                ' Assigning ItemArray checks each value against its column. An ID of 11 characters
                ' exceeds MaxLength 10 and throws here, before the row is added.
                rowaaDORDAVIOFinGrouping2CalsavoRow.ItemArray = columnValuesArray
                ' A second call with the same qRptGrp2ID, for example "A1" twice, fails here with
                ' a ConstraintException from the primary-key constraint.
                Me.Rows.Add(rowaaDORDAVIOFinGrouping2CalsavoRow)
                Return rowaaDORDAVIOFinGrouping2CalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptGrp2ID(ByVal qRptGrp2ID As String) As aaDORDAVIOFinGrouping2CalsavoRow
                ' Find searches the primary key that InitClass sets on qRptGrp2ID, and it returns
                ' Nothing when no row matches. String matching follows the table's CaseSensitive
                ' setting.
                Return CType(Me.Rows.Find(New Object() {qRptGrp2ID}),aaDORDAVIOFinGrouping2CalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The clone comes from CreateInstance with the schema copied by the base class.
                ' InitVars then rebinds the column fields so the clone's column properties refer
                ' to the columns the clone actually holds.
                Dim cln As aaDORDAVIOFinGrouping2CalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGrouping2CalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base Clone and Copy use this to get an instance of this typed class rather
                ' than a plain DataTable.
                Return New aaDORDAVIOFinGrouping2CalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The lookups use the same names as InitClass. Renaming a column in only one of
                ' the two methods leaves the matching field Nothing, and its column property then
                ' returns Nothing.
                Me.columnqRptGrp2ID = MyBase.Columns("qRptGrp2ID")
                Me.columnRptGrp2Desc = MyBase.Columns("RptGrp2Desc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which columns are added fixes their positions, which the ItemArray
                ' in AddaaDORDAVIOFinGrouping2CalsavoRow depends on.
                Me.columnqRptGrp2ID = New DataColumn("qRptGrp2ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp2ID)
                Me.columnRptGrp2Desc = New DataColumn("RptGrp2Desc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp2Desc)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' Passing true makes this constraint the table's primary key on qRptGrp2ID.
                ' FindByqRptGrp2ID and Rows.Find need that key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptGrp2ID}, true))
                Me.columnqRptGrp2ID.AllowDBNull = false
                Me.columnqRptGrp2ID.Unique = true
                ' MaxLength is checked whenever a value is assigned, so IDs are limited to 10
                ' characters and are also non-null and unique.
                Me.columnqRptGrp2ID.MaxLength = 10
                Me.columnRptGrp2Desc.AllowDBNull = false
                ' Descriptions are required and limited to 50 characters. A 51-character value is
                ' rejected when it is set.
                Me.columnRptGrp2Desc.MaxLength = 50
                ' KeyInDate and KeyInBy are required too. AddaaDORDAVIOFinGrouping2CalsavoRow takes all
                ' four values for that reason.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' KeyInBy is limited to 20 characters. No column sets a DefaultValue, so every
                ' field of a new row starts as DBNull.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' The new row is not yet in the table. It must be passed to AddaaDORDAVIOFinGrouping2CalsavoRow
            ''' after the required fields are set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFinGrouping2CalsavoRow() As aaDORDAVIOFinGrouping2CalsavoRow
                Return CType(Me.NewRow,aaDORDAVIOFinGrouping2CalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The DataTable calls this to create every row, so all rows in this table are
                ' aaDORDAVIOFinGrouping2CalsavoRow. The casts in Item and the event methods rely on that.
                Return New aaDORDAVIOFinGrouping2CalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the typed row class to the base table, so the base can work with rows of
                ' this type.
                Return GetType(aaDORDAVIOFinGrouping2CalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, and the typed event follows it. Checking the
                ' handler first avoids building event arguments when nobody is subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFinGrouping2CalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping2CalsavoRowChanged(Me, New aaDORDAVIOFinGrouping2CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping2CalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Changing fires before the change is applied. A handler that throws here stops
                ' the change, and the typed event sees the same row and action as the base event.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFinGrouping2CalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping2CalsavoRowChanging(Me, New aaDORDAVIOFinGrouping2CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping2CalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time Deleted fires, the row's state is Deleted. Reading its current
                ' values through the typed properties in a handler throws
                ' DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFinGrouping2CalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping2CalsavoRowDeleted(Me, New aaDORDAVIOFinGrouping2CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping2CalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Deleting fires while the row's values can still be read, so handlers that need
                ' the old data must read it here rather than in Deleted.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFinGrouping2CalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping2CalsavoRowDeleting(Me, New aaDORDAVIOFinGrouping2CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping2CalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFinGrouping2CalsavoRow(ByVal row As aaDORDAVIOFinGrouping2CalsavoRow)
                ' Rows.Remove deletes the row and accepts that change at once, so the table keeps
                ' no record of the deletion for a later update. Use the row's Delete method to
                ' keep a pending deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                ' Builds the complex type that XML serialization uses for this table. The type
                ' itself carries no column definitions; those are in the dataset schema added to
                ' xs.
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                ' Allows zero or more elements from the XML Schema namespace. MaxOccurs set to
                ' Decimal.MaxValue stands for unbounded.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one element from the diffgram namespace, matching the diffgram
                ' form in which a DataTable writes its data.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Fixed attributes record the dataset's namespace and the table class name. A
                ' reader can use them to match the XML to this type.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFinGrouping2CalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set may already hold a schema with the same target namespace. Here the
                ' existing schemas are compared with this dataset's schema so the same one is not
                ' added twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written to s1 once. Each candidate is written to
                        ' s2, which is emptied first so bytes from an earlier candidate do not
                        ' remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal lengths are checked first as a cheap filter. Streams of
                            ' different sizes cannot match, so the byte scan is skipped for them.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams while their bytes agree. With two 500-byte
                                ' schemas that differ at the 120th byte, the loop stops at
                                ' position 120, short of 500, and the next candidate is tried.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. An identical
                                ' schema is already in xs, so the type is returned without adding
                                ' anything.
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
                ' Reached when xs has no schema for the namespace or none of them is
                ' byte-identical, so the dataset schema is added here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOFinGroupingCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFinGroupingCalsavoRow)
            
            ''' <summary>
            ''' Builds this second table the same way as the first, through InitClass inside
            ''' BeginInit and EndInit, under its own table name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' Table names tell the tables in a DataSet apart, so this name has to stay
                ' distinct from "aaDORDAVIOFinGrouping2Calsavo".
                Me.TableName = "aaDORDAVIOFinGroupingCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' As in the first table, only table-level settings are taken from the source, and
                ' its DataSet must not be Nothing.
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' source's dataset, so the dataset's values apply otherwise.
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
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' Column fields are bound after the base constructor restores the columns, the
                ' same order the first table uses.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' This table exposes five column properties, qRptGrpID, RptGrpDesc, KeyInDate, KeyInBy
            ''' and IslamDesc, one more than the first table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrpIDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrpID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrpDescColumn() As DataColumn
                Get
                    Return Me.columnRptGrpDesc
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
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IslamDescColumn() As DataColumn
                Get
                    ' Like the other accessors, this returns whatever the field holds and performs
                    ' no lookup of its own.
                    Return Me.columnIslamDesc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including deleted rows whose changes are not yet
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGroupingCalsavoRow
                Get
                    ' The cast relies on every row in this table being an
                    ' aaDORDAVIOFinGroupingCalsavoRow. An index outside 0 to Count-1 throws from
                    ' the Rows collection.
                    Return CType(Me.Rows(index),aaDORDAVIOFinGroupingCalsavoRow)
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
