' Defines part of a typed DataSet and covers two of its tables. The first, the user-list table,
' forwards row events as typed events, removes rows, and supplies an XML schema provider. That
' provider adds the dataset's schema to a schema set unless its serialized bytes match a schema
' already there. The second, the valuation-method table, holds four required columns keyed by a
' unique ValMethod of at most 3 characters. Its column fields are set directly by InitClass when a
' new table is built, and are rebound by name through InitVars after cloning or deserialization,
' so the typed properties are usable only after one of those has run.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_CALSAVOSystem
    
    Partial Public Class dsCALSAVOSystem
        Inherits DataSet
        
        Partial Public Class aaDORDAVIONotification_UserListDataTable
            Inherits TypedTableBase(Of aaDORDAVIONotification_UserListRow)
            
            ''' <summary>
            ''' Runs the base handler first, so listeners on the plain DataTable.RowChanged event
            ''' are notified before typed listeners. The typed event arguments are created only when
            ''' a typed handler is attached. The cast assumes every row in this table is of the
            ''' typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIONotification_UserListRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_UserListRowChanged(Me, New aaDORDAVIONotification_UserListRowChangeEvent(CType(e.Row,aaDORDAVIONotification_UserListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a proposed change is applied. An exception thrown by any handler, plain
            ''' or typed, propagates out of the operation that proposed the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIONotification_UserListRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_UserListRowChanging(Me, New aaDORDAVIONotification_UserListRowChangeEvent(CType(e.Row,aaDORDAVIONotification_UserListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By this point the row is in the Deleted state, so a handler reading its current
            ''' values gets DeletedRowInaccessibleException and must read DataRowVersion.Original
            ''' instead.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIONotification_UserListRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_UserListRowDeleted(Me, New aaDORDAVIONotification_UserListRowChangeEvent(CType(e.Row,aaDORDAVIONotification_UserListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires while the row is still readable, before it is marked Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIONotification_UserListRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_UserListRowDeleting(Me, New aaDORDAVIONotification_UserListRowChangeEvent(CType(e.Row,aaDORDAVIONotification_UserListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection outright instead of marking it
            ''' Deleted, so no pending deletion is left for a later database update; DataRow.Delete
            ''' is the call that records one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIONotification_UserListRow(ByVal row As aaDORDAVIONotification_UserListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute. Returns a complex type made of two wildcards:
            ''' any number of XML Schema elements (an inline schema), then exactly one diffgram
            ''' element. It also carries fixed attributes giving the dataset namespace and this
            ''' table's type name. As a side effect, it registers the dataset schema in xs at most
            ''' once per matching content.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As Xml.Schema.XmlSchemaComplexType = New Xml.Schema.XmlSchemaComplexType
                Dim sequence As Xml.Schema.XmlSchemaSequence = New Xml.Schema.XmlSchemaSequence
                ' A throwaway dataset, used only to read its Namespace and its serializable
                ' schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem
                Dim any1 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue is how XmlSchemaAny expresses "zero
                ' or more, unbounded".
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Xml.Schema.XmlSchemaAny = New Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so exactly one diffgram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Xml.Schema.XmlSchemaAttribute = New Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIONotification_UserListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this target namespace is a content
                ' comparison needed; otherwise the schema is added directly below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As IO.MemoryStream = New IO.MemoryStream
                    Dim s2 As IO.MemoryStream = New IO.MemoryStream
                    Try 
                        Dim schema As Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is serialized once into s1. Each candidate is
                        ' rewritten into s2 after SetLength(0) discards the previous candidate's
                        ' bytes.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops when s1 is
                                ' exhausted or two bytes differ. Example with two 5-byte streams
                                ' that differ at the third byte: the third read moves s1.Position
                                ' from 2 to 3, the bytes differ, and the loop exits at 3, not 5.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match, so the type is
                                ' returned and dsSchema is not added a second time.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on the early Return and on exceptions alike, so both memory streams
                        ' are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the schema set
                ' ends up with this dataset's schema either way.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOValuationMethodCalsavoDataTable
            Inherits TypedTableBase(Of aaDORDAVIOValuationMethodCalsavoRow)
            
            ''' <summary>
            ''' Cached column references, returned by the typed column properties. They are Nothing
            ''' until InitClass or InitVars assigns them.
            ''' </summary>
            Private columnValMethod As DataColumn
            
            Private columnDescription As DataColumn
            
            Private columnKeyInDate As DataColumn
            
            Private columnKeyInBy As DataColumn
            
            ''' <summary>
            ''' Builds a standalone table. InitClass both creates the columns and assigns the
            ''' fields, so InitVars is not needed here. The table name is set before any columns
            ''' exist.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOValuationMethodCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from an existing table and creates no columns, so
            ''' the column fields stay Nothing until InitVars runs. The source table must belong to
            ''' a DataSet, because its DataSet properties are read unguarded.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the source's dataset; left
                ' unset, it keeps following whichever dataset owns this table.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Cultures are compared by their ToString names rather than by reference.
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
            ''' The base constructor restores columns and rows from the serialized data, and
            ''' InitVars then binds the fields to those restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As DataColumn
                Get
                    Return Me.columnValMethod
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
                    ' Counts every row in the collection, including rows marked Deleted but not
                    ' yet accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOValuationMethodCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException from the row
                    ' collection.
                    Return CType(Me.Rows(index),aaDORDAVIOValuationMethodCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised by the OnRow overrides below, always after the matching DataTable event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOValuationMethodCalsavoRowChanging As aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOValuationMethodCalsavoRowChanged As aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOValuationMethodCalsavoRowDeleting As aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOValuationMethodCalsavoRowDeleted As aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to a table;
            ''' otherwise Rows.Add throws ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOValuationMethodCalsavoRow(ByVal row As aaDORDAVIOValuationMethodCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Array positions must follow the column order set by InitClass: ValMethod,
            ''' Description, KeyInDate, KeyInBy. The InitClass rules apply when the values are set
            ''' and the row is added. For example, adding ValMethod "ABC" twice makes the second
            ''' call throw ConstraintException, and "ABCD" is rejected because it exceeds 3
            ''' characters.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOValuationMethodCalsavoRow(ByVal ValMethod As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOValuationMethodCalsavoRow
                Dim rowaaDORDAVIOValuationMethodCalsavoRow As aaDORDAVIOValuationMethodCalsavoRow = CType(Me.NewRow,aaDORDAVIOValuationMethodCalsavoRow)
                Dim columnValuesArray() As Object = New Object() {ValMethod, Description, KeyInDate, KeyInBy}
                rowaaDORDAVIOValuationMethodCalsavoRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowaaDORDAVIOValuationMethodCalsavoRow)
                Return rowaaDORDAVIOValuationMethodCalsavoRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValMethod(ByVal ValMethod As String) As aaDORDAVIOValuationMethodCalsavoRow
                ' Relies on the primary key declared in InitClass and returns Nothing when no row
                ' has that key. Matching follows the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {ValMethod}),aaDORDAVIOValuationMethodCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema without rows and builds the new table through
                ' CreateInstance. The new instance's fields therefore start as Nothing and must be
                ' rebound by InitVars before it is returned.
                Dim cln As aaDORDAVIOValuationMethodCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOValuationMethodCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' Makes Clone and similar base operations produce this typed class rather than a
                ' plain DataTable.
                Return New aaDORDAVIOValuationMethodCalsavoDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Lookups are by column name, so each name here must match the one used in
                ' InitClass. A name that is not found leaves its field Nothing.
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of these Columns.Add calls fixes the ItemArray positions used by the
                ' value-based Add overload.
                Me.columnValMethod = New DataColumn("ValMethod", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True marks this unique constraint as the primary key, which
                ' FindByValMethod depends on. Setting Unique afterwards finds this constraint
                ' already covering the column.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnValMethod}, true))
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.Unique = true
                ' Assigning a string longer than the column's MaxLength throws ArgumentException;
                ' here that limit is 3 characters for ValMethod, 500 for Description and 20 for
                ' KeyInBy.
                Me.columnValMethod.MaxLength = 3
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOValuationMethodCalsavoRow() As aaDORDAVIOValuationMethodCalsavoRow
                ' The new row is detached. It takes part in constraints and events only once
                ' passed to AddaaDORDAVIOValuationMethodCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOValuationMethodCalsavoRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable.NewRow creates every row through this method, which is why the casts
                ' to the typed row elsewhere in the class hold.
                Return New aaDORDAVIOValuationMethodCalsavoRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(aaDORDAVIOValuationMethodCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Calls the base first, then raises the typed Changed event only when a handler is
            ''' attached, passing the original row action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOValuationMethodCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOValuationMethodCalsavoRowChanged(Me, New aaDORDAVIOValuationMethodCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOValuationMethodCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' As with the base Changing event, an exception thrown by a typed handler propagates
            ''' out of the change that triggered it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOValuationMethodCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOValuationMethodCalsavoRowChanging(Me, New aaDORDAVIOValuationMethodCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOValuationMethodCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The row is already marked Deleted here, so typed handlers can read only its Original
            ''' version.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOValuationMethodCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOValuationMethodCalsavoRowDeleted(Me, New aaDORDAVIOValuationMethodCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOValuationMethodCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the deleted row's current values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOValuationMethodCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOValuationMethodCalsavoRowDeleting(Me, New aaDORDAVIOValuationMethodCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOValuationMethodCalsavoRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOValuationMethodCalsavoRow(ByVal row As aaDORDAVIOValuationMethodCalsavoRow)
                ' Removes the row from the collection without leaving a Deleted row behind, so any
                ' later update sees no deletion for it.
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
