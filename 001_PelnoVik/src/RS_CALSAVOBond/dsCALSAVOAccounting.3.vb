' Defines the in-memory shape of a five-column table keyed by qRptGrp1ID inside the
' dsCALSAVOAccounting data set. It also supplies the XML schema hook for that table and for
' aaDORDAVIOFinancialInstCalsavoDataTable. The keyed table builds its columns and constraints once
' in InitClass, and InitVars rebinds the column fields by name whenever the columns come from
' elsewhere (deserialization, Clone), so the typed accessors depend on those names staying in
' step. Rows enter through the Add overloads, are looked up by key through FindByqRptGrp1ID, and
' each change is echoed as a typed event after the base DataTable event fires. Both
' GetTypedTableSchema functions describe their table as an open element tagged with its type name,
' and they register the data set's schema in the caller's set unless an equal copy is already
' there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_CALSAVOBond
    
    Partial Public Class dsCALSAVOAccounting
        Inherits DataSet
        
        Partial Public Class aaDORDAVIOFinancialInstCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFinancialInstCalsavoRow)
            
            ''' <summary>
            ''' Returns the XML schema type describing this table and, as a side effect, makes sure
            ''' xs contains the whole data set's schema, so the returned type can be resolved
            ''' against it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' The first wildcard admits any number of elements from the XML Schema namespace
                ' (MinOccurs 0, MaxOccurs Decimal.MaxValue meaning unbounded), so an inline schema
                ' may come before the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element; Lax processing validates it only where a matching declaration is known.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values tie the element to this data set's namespace and to this
                ' table's type name; a document carrying other values for either attribute fails
                ' validation.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOFinancialInstCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' A comparison is only needed when xs already has a schema for the same target
                ' namespace; otherwise control falls through to the Add below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' s1 receives the data set schema once, while s2 is truncated and
                        ' rewritten for each candidate, so no bytes from a longer earlier
                        ' candidate survive into the next comparison.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of unequal serialized length are passed over without the
                            ' byte walk.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream in lockstep; the loop
                                ' ends at the first unequal pair or when s1 is exhausted.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, and returning here
                                ' keeps a second copy out of xs. Example: xs holds one 2,000-byte
                                ' schema for the namespace, dsSchema also writes 2,000 bytes, and
                                ' every pair compares equal, so the function returns before
                                ' xs.Add.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both buffers are closed whether the function returns early, finishes the
                        ' loop, or a Write throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs had no schema for the namespace or none compared equal, so xs
                ' can end up holding several schemas under one namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class aaDORDAVIOFinGrouping1CalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOFinGrouping1CalsavoRow)
            
            ''' <summary>
            ''' Column fields are set by InitClass for a fresh table or by InitVars when columns
            ''' already exist, and the Column properties return them.
            ''' </summary>
            Private columnqRptGrp1ID As DataColumn
            
            Private columnRptGrp1Desc As DataColumn
            
            Private columnRptGrp1OthDesc As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOFinGrouping1Calsavo"
                ' BeginInit and EndInit bracket the column and constraint setup so the table
                ' treats it as a single initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                ' Copies table-level settings only, not columns or rows. A setting is copied only
                ' when the source table overrides its data set's value, so otherwise this table
                ' keeps following its own data set. The source table must belong to a data set,
                ' because table.DataSet is read without a check.
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name string, so "en-US" against "en-US" counts
                ' as equal and nothing is copied.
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
                ' The base constructor restores the columns from serialized state; InitClass does
                ' not run on this path, so InitVars must point the fields at the restored columns.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRptGrp1IDColumn() As DataColumn
                Get
                    Return Me.columnqRptGrp1ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp1DescColumn() As DataColumn
                Get
                    Return Me.columnRptGrp1Desc
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property RptGrp1OthDescColumn() As DataColumn
                Get
                    Return Me.columnRptGrp1OthDesc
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
                    ' Mirrors Rows.Count, which includes rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping1CalsavoRow
                Get
                    ' The index must lie between 0 and Count - 1; Rows(index) throws outside that
                    ' range.
                    Return CType(Me.Rows(index),aaDORDAVIOFinGrouping1CalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the On* overrides below, after the matching base
            ''' DataTable event, and carry the typed row and its action.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping1CalsavoRowChanging As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping1CalsavoRowChanged As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping1CalsavoRowDeleting As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOFinGrouping1CalsavoRowDeleted As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOFinGrouping1CalsavoRow(ByVal row As aaDORDAVIOFinGrouping1CalsavoRow)
                ' Adding a row that already belongs to a table, or one that duplicates an existing
                ' qRptGrp1ID, throws and leaves the table unchanged.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOFinGrouping1CalsavoRow(ByVal qRptGrp1ID As String, ByVal RptGrp1Desc As String, ByVal RptGrp1OthDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFinGrouping1CalsavoRow
                ' NewRow yields a detached row. ItemArray fills it by position, so the argument
                ' order here must match the column order in InitClass.
                Dim rowaaDORDAVIOFinGrouping1CalsavoRow As aaDORDAVIOFinGrouping1CalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGrouping1CalsavoRow)
                Dim columnValuesArray() As Object = New Object() {qRptGrp1ID, RptGrp1Desc, RptGrp1OthDesc, KeyInDate, KeyInBy}
                rowaaDORDAVIOFinGrouping1CalsavoRow.ItemArray = columnValuesArray
                ' Constraints are enforced as the row is added. Example: a second call with
                ' qRptGrp1ID "G1" while a "G1" row exists throws ConstraintException, and the
                ' first row stays the only one with that key.
                Me.Rows.Add(rowaaDORDAVIOFinGrouping1CalsavoRow)
                Return rowaaDORDAVIOFinGrouping1CalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqRptGrp1ID(ByVal qRptGrp1ID As String) As aaDORDAVIOFinGrouping1CalsavoRow
                ' Rows.Find searches on the primary key that Constraint1 sets up and returns
                ' Nothing when no row has the given key. Key matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qRptGrp1ID}),aaDORDAVIOFinGrouping1CalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies structure but not rows into an instance from
                ' CreateInstance. InitVars then rebinds the fields so that the clone's Column
                ' properties return the clone's own columns.
                Dim cln As aaDORDAVIOFinGrouping1CalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGrouping1CalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Overriding CreateInstance keeps clones and copies of the typed class, which the
                ' CType in Clone depends on.
                Return New aaDORDAVIOFinGrouping1CalsavoDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each field is looked up by name; a missing name leaves the field Nothing instead
                ' of throwing, so renaming a column in InitClass needs the same change here.
                Me.columnqRptGrp1ID = MyBase.Columns("qRptGrp1ID")
                Me.columnRptGrp1Desc = MyBase.Columns("RptGrp1Desc")
                Me.columnRptGrp1OthDesc = MyBase.Columns("RptGrp1OthDesc")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order in which the columns are added fixes the ItemArray positions that the
                ' value-taking Add overload relies on.
                Me.columnqRptGrp1ID = New DataColumn("qRptGrp1ID", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRptGrp1ID)
                Me.columnRptGrp1Desc = New DataColumn("RptGrp1Desc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp1Desc)
                Me.columnRptGrp1OthDesc = New DataColumn("RptGrp1OthDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRptGrp1OthDesc)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The True argument makes Constraint1 the primary key, which is what Rows.Find in
                ' FindByqRptGrp1ID needs.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptGrp1ID}, true))
                Me.columnqRptGrp1ID.AllowDBNull = false
                Me.columnqRptGrp1ID.Unique = true
                ' MaxLength caps the string length: a 10-character qRptGrp1ID is accepted and an
                ' 11-character one is rejected with an exception.
                Me.columnqRptGrp1ID.MaxLength = 10
                Me.columnRptGrp1Desc.AllowDBNull = false
                Me.columnRptGrp1Desc.MaxLength = 150
                Me.columnRptGrp1OthDesc.AllowDBNull = false
                Me.columnRptGrp1OthDesc.MaxLength = 150
                ' None of the five columns allows nulls, so a row from
                ' NewaaDORDAVIOFinGrouping1CalsavoRow must have every field set before it is
                ' added.
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' The KeyInBy column is limited to 20 characters, and the two description columns
                ' are limited to 150 each.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOFinGrouping1CalsavoRow() As aaDORDAVIOFinGrouping1CalsavoRow
                ' The returned row is detached and joins the table only when passed to
                ' AddaaDORDAVIOFinGrouping1CalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOFinGrouping1CalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' Every row this table creates is of the typed class. The casts in
                ' NewaaDORDAVIOFinGrouping1CalsavoRow, Item and the event handlers rely on this.
                Return New aaDORDAVIOFinGrouping1CalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Reports the row class to the base table; it must agree with the class that
                ' NewRowFromBuilder creates.
                Return GetType(aaDORDAVIOFinGrouping1CalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base handler runs first, so plain RowChanged subscribers see the change
                ' before typed subscribers. The test on the event's backing field skips building
                ' the event object when nobody is listening.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowChanged(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Follows the same order as OnRowChanged, but for the notification raised before a
                ' change is applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowChanging(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' Follows the same order for the notification after a deletion; the row object is
                ' still passed to typed subscribers.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowDeleted(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Follows the same order for the notification before a deletion takes effect.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowDeleting(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOFinGrouping1CalsavoRow(ByVal row As aaDORDAVIOFinGrouping1CalsavoRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so
                ' GetChanges will not report the removal.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XmlSchemaProviderAttribute on this class names this function, so the XML serializer
            ''' calls it to describe the table. It follows the same routine as the function in
            ''' aaDORDAVIOFinancialInstCalsavoDataTable, and only the tableTypeName value differs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new data set instance supplies only the namespace and the full schema; no data
                ' is read from it.
                Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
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
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' This value must equal this class's name, because it is the fixed tableTypeName
                ' attribute value that documents are validated against.
                attribute2.FixedValue = "aaDORDAVIOFinGrouping1CalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' If xs has nothing under the target namespace, the comparison is skipped and the
                ' schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Truncating s2 before each Write keeps each comparison limited to the
                            ' current candidate's bytes.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the walk reaches the end of s1, an equal schema is already
                                ' registered and the type is returned without adding another.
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
                ' Reached when no registered schema compared equal; the data set schema is added
                ' next to any existing ones for that namespace.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
    End Class
    
End Namespace
