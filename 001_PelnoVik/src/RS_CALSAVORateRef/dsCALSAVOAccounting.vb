' Defines, for a typed DataSet, the XML schema hook of one nested table and the full table for the
' grouping records. Each table's GetTypedTableSchema builds an XML schema type that points back to
' the DataSet's own schema, and adds that schema to the caller's set only when no byte-identical
' copy is already there. The grouping table creates its five columns and primary-key constraint in
' InitClass and keeps a field for each column. Those fields must be set again by name through
' InitVars whenever the base class rebuilds the columns, as after deserialization or Clone.
' Row-level events from the base table are re-raised as typed events carrying the typed row.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOAccounting
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOFinancialInstCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOFinancialInstCalsavoRow)
        
        ''' <summary>
        ''' Returns a complex type made of an open sequence plus fixed 'namespace' and
        ''' 'tableTypeName' attributes. As a side effect it ensures that xs holds the DataSet
        ''' schema, so a serializer can resolve the table's element declarations from it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A fresh DataSet is created only to read its Namespace and its serializable schema.
            ' The caller's data plays no part in the schema that comes back.
            Dim ds As dsCALSAVOAccounting = New dsCALSAVOAccounting()
            ' Any number of elements from the XML Schema namespace (zero or more, lax validation)
            ' let an inline schema come before the data.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 with the default MaxOccurs means exactly one diffgram-namespace element
            ' is required after the optional schema elements.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes use FixedValue, so a reader can check which DataSet namespace and
            ' which table type the serialized content belongs to.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOFinancialInstCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema comparison below only runs when xs already has a schema under the same
            ' target namespace; otherwise the schema is added straight away.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    ' The DataSet schema is written once into s1 and used as the reference for
                    ' every candidate in the set.
                    dsSchema.Write(s1)
                    ' Each schema registered in xs under this target namespace is checked in turn
                    ' until a byte-identical one is found.
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is emptied before each candidate is written, so bytes from an
                        ' earlier, longer schema cannot stay in the buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different byte length cannot be identical, so the byte scan
                        ' is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step. Example: two 2048-byte
                            ' schemas that first differ at byte 100 leave s1.Position at 101,
                            ' which is not 2048, so the loop moves on to the next candidate.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every compared byte matched, so the
                            ' type is returned without adding the schema a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams whether the method returns
                    ' early from inside the loop or falls through after it.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate matched; the DataSet schema is
            ' then added to xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOFinGrouping1CalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOFinGrouping1CalsavoRow)
        
        ''' <summary>
        ''' The five column fields are set by InitClass when the table is constructed and set again
        ''' by InitVars after cloning or deserialization. The *Column properties return them.
        ''' </summary>
        Private columnqRptGrp1ID As DataColumn
        
        Private columnRptGrp1Desc As DataColumn
        
        Private columnRptGrp1OthDesc As DataColumn
        
        Private columnKeyInDate As DataColumn
        
        Private columnKeyInBy As DataColumn
        
        ''' <summary>
        ''' Builds an empty table with its columns and constraint. InitClass runs between BeginInit
        ''' and EndInit, so the table is in initialization mode while the schema is defined.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "aaDORDAVIOFinGrouping1Calsavo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without copying its columns or rows.
        ''' The table passed in must belong to a DataSet, because its DataSet is read for each
        ''' comparison.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. A table that matched its DataSet therefore keeps inheriting
            ' that setting.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two different culture objects with the
            ' same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no DataSet-level counterpart here and are copied
            ' without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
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
        
        ''' <summary>
        ''' Hidden from property browsers; it returns the same value as Rows.Count.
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
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count - 1
        ''' makes the underlying Rows collection throw.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOFinGrouping1CalsavoRow
            Get
                Return CType(Me.Rows(index),aaDORDAVIOFinGrouping1CalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow* overrides below and mirror the base
        ''' RowChanging, RowChanged, RowDeleting and RowDeleted events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGrouping1CalsavoRowChanging As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGrouping1CalsavoRowChanged As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGrouping1CalsavoRowDeleting As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOFinGrouping1CalsavoRowDeleted As aaDORDAVIOFinGrouping1CalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists, normally one from NewaaDORDAVIOFinGrouping1CalsavoRow.
        ''' Null and unique checks run at this call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOFinGrouping1CalsavoRow(ByVal row As aaDORDAVIOFinGrouping1CalsavoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. A qRptGrp1ID already in the table makes
        ''' Rows.Add throw a ConstraintException, and the row is not added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddaaDORDAVIOFinGrouping1CalsavoRow(ByVal qRptGrp1ID As String, ByVal RptGrp1Desc As String, ByVal RptGrp1OthDesc As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOFinGrouping1CalsavoRow
            Dim rowaaDORDAVIOFinGrouping1CalsavoRow As aaDORDAVIOFinGrouping1CalsavoRow = CType(Me.NewRow,aaDORDAVIOFinGrouping1CalsavoRow)
            ' Values are assigned by position, so a string over a column's MaxLength (for example
            ' an 11-character qRptGrp1ID) is rejected while ItemArray is set, before Rows.Add
            ' runs.
            Dim columnValuesArray() As Object = New Object() {qRptGrp1ID, RptGrp1Desc, RptGrp1OthDesc, KeyInDate, KeyInBy}
            rowaaDORDAVIOFinGrouping1CalsavoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowaaDORDAVIOFinGrouping1CalsavoRow)
            Return rowaaDORDAVIOFinGrouping1CalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqRptGrp1ID(ByVal qRptGrp1ID As String) As aaDORDAVIOFinGrouping1CalsavoRow
            ' Rows.Find searches by the primary key set up in InitClass and returns Nothing when
            ' no row has that qRptGrp1ID.
            Return CType(Me.Rows.Find(New Object() {qRptGrp1ID}),aaDORDAVIOFinGrouping1CalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure but not the rows. The column fields are then
        ''' re-bound through InitVars, so the clone's properties return the clone's own columns and
        ''' not this table's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As aaDORDAVIOFinGrouping1CalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOFinGrouping1CalsavoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class when it needs a new table of the same type, for example during
        ''' Clone. It runs the parameterless constructor, which includes InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New aaDORDAVIOFinGrouping1CalsavoDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the columns up by name in the current Columns collection. A column that is missing
        ''' leaves its field as Nothing instead of raising an error.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnqRptGrp1ID = MyBase.Columns("qRptGrp1ID")
            Me.columnRptGrp1Desc = MyBase.Columns("RptGrp1Desc")
            Me.columnRptGrp1OthDesc = MyBase.Columns("RptGrp1OthDesc")
            Me.columnKeyInDate = MyBase.Columns("KeyInDate")
            Me.columnKeyInBy = MyBase.Columns("KeyInBy")
        End Sub
        
        ''' <summary>
        ''' Column order defines the ItemArray order used by AddaaDORDAVIOFinGrouping1CalsavoRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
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
            ' The final True makes qRptGrp1ID the table's primary key, which FindByqRptGrp1ID
            ' relies on; setting Unique again below adds no second rule.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqRptGrp1ID}, true))
            ' Every column disallows DBNull. A row from NewaaDORDAVIOFinGrouping1CalsavoRow that
            ' is added with any field still unset fails with a NoNullAllowedException.
            Me.columnqRptGrp1ID.AllowDBNull = false
            Me.columnqRptGrp1ID.Unique = true
            ' MaxLength limits the characters in the string: up to 10 for qRptGrp1ID, 150 for each
            ' description and 20 for KeyInBy. Longer values are refused when assigned.
            Me.columnqRptGrp1ID.MaxLength = 10
            Me.columnRptGrp1Desc.AllowDBNull = false
            Me.columnRptGrp1Desc.MaxLength = 150
            Me.columnRptGrp1OthDesc.AllowDBNull = false
            Me.columnRptGrp1OthDesc.MaxLength = 150
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' The row is detached until it is passed to AddaaDORDAVIOFinGrouping1CalsavoRow, so its constraints
        ''' are checked only at that point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOFinGrouping1CalsavoRow() As aaDORDAVIOFinGrouping1CalsavoRow
            Return CType(Me.NewRow,aaDORDAVIOFinGrouping1CalsavoRow)
        End Function
        
        ''' <summary>
        ''' Makes every row this table creates an aaDORDAVIOFinGrouping1CalsavoRow, so the casts in Item,
        ''' Find and the event handlers hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New aaDORDAVIOFinGrouping1CalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(aaDORDAVIOFinGrouping1CalsavoRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed event is raised. The cast holds because
        ''' NewRowFromBuilder creates only the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The check on the event's backing field skips building the typed event arguments when
            ' no handler is attached.
            If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowChangedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowChanged(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Handlers of the Changing event see the row before the change is committed, so an
            ' exception thrown there cancels the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowChangingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowChanging(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' By the time Deleted fires, the row may already be in the Deleted state, so handlers
            ' should read original versions of its values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowDeleted(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOFinGrouping1CalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOFinGrouping1CalsavoRowDeleting(Me, New aaDORDAVIOFinGrouping1CalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOFinGrouping1CalsavoRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely instead of marking it
        ''' Deleted, so no pending delete is left for a later update to find.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOFinGrouping1CalsavoRow(ByVal row As aaDORDAVIOFinGrouping1CalsavoRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same procedure as the nested table's schema method above, with 'tableTypeName' fixed to
        ''' this table's class name. The DataSet schema is added to xs at most once per identical
        ''' copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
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
            attribute2.FixedValue = "aaDORDAVIOFinGrouping1CalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' When xs has no schema for this target namespace, the byte comparison is skipped and
            ' execution goes straight to the Add call.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As MemoryStream = New MemoryStream()
                Dim s2 As MemoryStream = New MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' An early return here leaves xs unchanged. The Finally block still
                            ' closes both streams.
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
            ' Adding here makes the DataSet schema available in xs to whatever resolves the
            ' returned complex type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
