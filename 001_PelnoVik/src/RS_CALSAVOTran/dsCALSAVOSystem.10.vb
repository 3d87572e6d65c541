' Defines part of two typed tables nested in the dsCALSAVOSystem DataSet: the remaining members of
' the user-list table and the complete valuation-method table, which has four required columns
' keyed on ValMethod. The public constructor builds columns and constraints through InitClass. The
' serialization constructor and Clone instead call InitVars, which rebinds the column fields by
' name to columns that already exist. Each table overrides the base row-event hooks so that typed
' events carrying the typed row are raised after the untyped ones. GetTypedTableSchema describes a
' table for XML serialization as a wrapper around the whole DataSet schema, and it adds that
' schema to the caller's set only when no matching copy is found there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization


Namespace RS_CALSAVOTran
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIONotification_UserListDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotification_UserListRow)
            
            ''' <summary>
            ''' Runs after a row change is committed. The base call raises the untyped RowChanged
            ''' event first, and the typed event follows.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The typed event is raised only when a handler is attached, so no event-argument
                ' object is allocated otherwise. The cast assumes the row was built by this table,
                ' which is what its NewRowFromBuilder produces.
                If (Me.aaDORDAVIONotification_UserListRowChangedEvent IsNot Nothing) Then
                    RaiseEvent aaDORDAVIONotification_UserListRowChanged(Me, New aaDORDAVIONotification_UserListRowChangeEvent(CType(e.Row,aaDORDAVIONotification_UserListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. An exception thrown by the base event or a typed
            ''' handler propagates out of the operation that caused the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Me.aaDORDAVIONotification_UserListRowChangingEvent IsNot Nothing) Then
                    RaiseEvent aaDORDAVIONotification_UserListRowChanging(Me, New aaDORDAVIONotification_UserListRowChangeEvent(CType(e.Row,aaDORDAVIONotification_UserListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row has been marked deleted. The row is passed through even though its
            ''' current values are no longer readable.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Me.aaDORDAVIONotification_UserListRowDeletedEvent IsNot Nothing) Then
                    RaiseEvent aaDORDAVIONotification_UserListRowDeleted(Me, New aaDORDAVIONotification_UserListRowChangeEvent(CType(e.Row,aaDORDAVIONotification_UserListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a row is marked deleted. Handlers can still read the row's current
            ''' values here.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Me.aaDORDAVIONotification_UserListRowDeletingEvent IsNot Nothing) Then
                    RaiseEvent aaDORDAVIONotification_UserListRowDeleting(Me, New aaDORDAVIONotification_UserListRowChangeEvent(CType(e.Row,aaDORDAVIONotification_UserListRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection instead of calling Delete on it, so the row does
            ''' not stay behind as a pending deletion.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIONotification_UserListRow(ByVal row As aaDORDAVIONotification_UserListRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML type for this table: a sequence of XML Schema elements followed by
            ''' one diffgram element, plus fixed attributes that name the DataSet namespace and the
            ''' table class. As a side effect it registers the DataSet schema in xs.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its namespace and its schema.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of XML Schema
                ' elements, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute, so a document carrying a different DataSet
                ' namespace fails validation against this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIONotification_UserListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Runs only when the set already holds a schema for the target namespace. In that
                ' case the schema is added only if none of the existing schemas matches it.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1. Each candidate schema is
                        ' then written into s2 and compared with it.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared for each candidate so that bytes from the previous
                            ' schema do not count toward the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal length is checked first, so a candidate of 1180 bytes against
                            ' an s1 of 1200 bytes is skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams one byte at a time while the bytes read
                                ' are equal. The loop stops when s1 reaches its end or when a read
                                ' pair differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The existing schema
                                ' is kept and the type is returned without adding a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or when no candidate matched, so the
                ' DataSet schema is added before returning.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOValuationMethodCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOValuationMethodCalsavoRow)
            
            ''' <summary>
            ''' Holds the ValMethod column so accessors avoid a lookup by name. It is set by
            ''' InitClass or by InitVars.
            ''' </summary>
            Private columnValMethod As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Holds the Description column. It is set by InitClass or by InitVars.
            ''' </summary>
            Private columnDescription As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Holds the KeyInDate column. It is set by InitClass or by InitVars.
            ''' </summary>
            Private columnKeyInDate As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Holds the KeyInBy column. It is set by InitClass or by InitVars.
            ''' </summary>
            Private columnKeyInBy As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Creates an empty standalone table that already has its columns and constraints.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "aaDORDAVIOValuationMethodCalsavo"
                ' BeginInit and EndInit bracket the column and constraint setup as one
                ' initialization phase. The table name is set before this phase begins.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only the table-level settings of an existing table. No columns, rows or
            ''' constraints are copied, and InitClass is not called. The table passed in must belong
            ''' to a DataSet, because its DataSet settings are read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when it differs from the DataSet's value, so values
                ' that match the DataSet are left at this table's defaults. Locales are compared
                ' by their culture names.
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
            ''' Used during deserialization. The base constructor restores the columns, and InitVars
            ''' then points the fields at them.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                ' Without this call every column property would return Nothing after
                ' deserialization.
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ValMethodColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnValMethod
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnDescription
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
            ''' Counts every row in the collection, including rows marked Deleted whose changes have
            ''' not yet been accepted.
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
            ''' The index is zero-based. An index outside the row range makes the row collection
            ''' throw.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOValuationMethodCalsavoRow
                Get
                    Return CType(Me.Rows(index),aaDORDAVIOValuationMethodCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Raised before a change to any row of this table is committed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOValuationMethodCalsavoRowChanging As aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOValuationMethodCalsavoRowChanged As aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised before a row is marked deleted. The Deleted event follows it.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOValuationMethodCalsavoRowDeleting As aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOValuationMethodCalsavoRowDeleted As aaDORDAVIOValuationMethodCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewRow and must not already belong to a table.
            ''' Adding it enforces the non-null, length and unique rules.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOValuationMethodCalsavoRow(ByVal row As aaDORDAVIOValuationMethodCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one step, then returns the row that was added.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOValuationMethodCalsavoRow(ByVal ValMethod As String, ByVal Description As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOValuationMethodCalsavoRow
                Dim rowaaDORDAVIOValuationMethodCalsavoRow As aaDORDAVIOValuationMethodCalsavoRow = CType(Me.NewRow,aaDORDAVIOValuationMethodCalsavoRow)
                ' The array order must match the column order set in InitClass: ValMethod,
                ' Description, KeyInDate, KeyInBy.
                Dim columnValuesArray() As Object = New Object() {ValMethod, Description, KeyInDate, KeyInBy}
                ' Assigning the array checks the column lengths, so a ValMethod of "ABCD" (four
                ' characters against a limit of 3) is rejected here.
                rowaaDORDAVIOValuationMethodCalsavoRow.ItemArray = columnValuesArray
                ' Adding the row enforces the key, so a ValMethod that is already present in the
                ' table makes this call throw.
                Me.Rows.Add(rowaaDORDAVIOValuationMethodCalsavoRow)
                Return rowaaDORDAVIOValuationMethodCalsavoRow
            End Function
            
            ''' <summary>
            ''' Looks up a row by its primary key. It returns Nothing when no row has that
            ''' ValMethod, and matching follows the table's CaseSensitive setting.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByValMethod(ByVal ValMethod As String) As aaDORDAVIOValuationMethodCalsavoRow
                ' Find works only because InitClass makes ValMethod the primary key.
                Return CType(Me.Rows.Find(New Object() {ValMethod}),aaDORDAVIOValuationMethodCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Returns a copy of the table's structure. InitVars then rebinds the column fields by
            ''' name to the columns the clone holds.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As aaDORDAVIOValuationMethodCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOValuationMethodCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets the base class produce this typed class whenever it creates a new instance, for
            ''' example during Clone.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New aaDORDAVIOValuationMethodCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Binds each field to the existing column of the same name. A column that is not
            ''' present leaves its field as Nothing.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnValMethod = MyBase.Columns("ValMethod")
                Me.columnDescription = MyBase.Columns("Description")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            ''' <summary>
            ''' Defines the schema. The order in which columns are added sets the ItemArray order
            ''' used by the value-based Add overload.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnValMethod = New Global.System.Data.DataColumn("ValMethod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnValMethod)
                Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDescription)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final argument, true, makes this constraint the primary key, which is what
                ' FindByValMethod relies on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnValMethod}, true))
                ' All four columns reject DBNull, so every value must be supplied before a row is
                ' added.
                Me.columnValMethod.AllowDBNull = false
                Me.columnValMethod.Unique = true
                ' String limits are 3 characters for ValMethod, 500 for Description and 20 for
                ' KeyInBy. KeyInDate is a Date column and has no length limit.
                Me.columnValMethod.MaxLength = 3
                Me.columnDescription.AllowDBNull = false
                Me.columnDescription.MaxLength = 500
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            ''' <summary>
            ''' Returns a detached row whose columns have no default values. All four columns must
            ''' be filled before the row is added, because none of them allows DBNull.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOValuationMethodCalsavoRow() As aaDORDAVIOValuationMethodCalsavoRow
                ' This cast holds because NewRowFromBuilder creates the typed row class.
                Return CType(Me.NewRow,aaDORDAVIOValuationMethodCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Called by the base class for every new row, so all rows of this table are of the
            ''' typed row class.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New aaDORDAVIOValuationMethodCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base table.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOValuationMethodCalsavoRow)
            End Function
            
            ''' <summary>
            ''' Raises the typed Changed event after the base untyped event, and only when a handler
            ''' is attached.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Me.aaDORDAVIOValuationMethodCalsavoRowChangedEvent IsNot Nothing) Then
                    RaiseEvent aaDORDAVIOValuationMethodCalsavoRowChanged(Me, New aaDORDAVIOValuationMethodCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOValuationMethodCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises the typed Changing event before the change is committed. An exception thrown
            ''' by a handler propagates out of the change.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Me.aaDORDAVIOValuationMethodCalsavoRowChangingEvent IsNot Nothing) Then
                    RaiseEvent aaDORDAVIOValuationMethodCalsavoRowChanging(Me, New aaDORDAVIOValuationMethodCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOValuationMethodCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises the typed Deleted event after the row has been marked deleted.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Me.aaDORDAVIOValuationMethodCalsavoRowDeletedEvent IsNot Nothing) Then
                    RaiseEvent aaDORDAVIOValuationMethodCalsavoRowDeleted(Me, New aaDORDAVIOValuationMethodCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOValuationMethodCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raises the typed Deleting event while the row's values can still be read.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Me.aaDORDAVIOValuationMethodCalsavoRowDeletingEvent IsNot Nothing) Then
                    RaiseEvent aaDORDAVIOValuationMethodCalsavoRowDeleting(Me, New aaDORDAVIOValuationMethodCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOValuationMethodCalsavoRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright rather than marking it deleted, so no
            ''' pending deletion remains for it.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOValuationMethodCalsavoRow(ByVal row As aaDORDAVIOValuationMethodCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
        End Class
        
    End Class
    
End Namespace
