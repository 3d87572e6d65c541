' Holds two strongly typed tables of user and role security data: v_UserRolePermissionDataTable,
' with seven string columns, and _User_UserRoleDataTable, whose rows are looked up by the pair
' U_ID and qRoleID. Each table hands out rows of its own row class through NewRowFromBuilder, so
' its Add and New helpers can cast NewRow results. The base DataTable row events are re-raised as
' typed events, but only when a handler is attached. Column fields are filled in one of two ways:
' InitClass creates the columns for a new table, and InitVars looks up existing columns by name
' after cloning or deserialization. GetTypedTableSchema publishes the dataset schema to an
' XmlSchemaSet, skipping it when a byte-identical copy is already present.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace RS_Security
Partial Public Class dsClSecurity
    Inherits DataSet
    
    Partial Public Class v_UserRolePermissionDataTable
        Inherits TypedTableBase(Of v_UserRolePermissionRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, with the typed row and the
        ''' DataRowAction taken from the base event arguments.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_UserRolePermissionRowChanging As v_UserRolePermissionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_UserRolePermissionRowChanged As v_UserRolePermissionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_UserRolePermissionRowDeleting As v_UserRolePermissionRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event v_UserRolePermissionRowDeleted As v_UserRolePermissionRowChangeEventHandler
        
        ''' <summary>
        ''' Takes a row that is already built, normally from Newv_UserRolePermissionRow. Rows.Add
        ''' throws if the row already belongs to this table or to another one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addv_UserRolePermissionRow(ByVal row As v_UserRolePermissionRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are assigned by position, so the argument order must match the column order in
        ''' InitClass. A Nothing U_ID conflicts with AllowDBNull = false, and a value longer than
        ''' the column's MaxLength is rejected, so in either case the add fails with an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addv_UserRolePermissionRow(ByVal U_ID As String, ByVal qRoleID As String, ByVal WinForm As String, ByVal qItemID As String, ByVal ItemName As String, ByVal PropertyName As String, ByVal PropertyValue As String) As v_UserRolePermissionRow
            Dim rowv_UserRolePermissionRow As v_UserRolePermissionRow = CType(Me.NewRow,v_UserRolePermissionRow)
            Dim columnValuesArray() As Object = New Object() {U_ID, qRoleID, WinForm, qItemID, ItemName, PropertyName, PropertyValue}
            ' The row is filled through ItemArray while still detached. It therefore enters the
            ' table complete and raises one Changed event with the Add action, not one event per
            ' column.
            rowv_UserRolePermissionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowv_UserRolePermissionRow)
            Return rowv_UserRolePermissionRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone creates the new table through CreateInstance and copies the column
            ' schema but not the rows. The clone's typed column fields stay empty until InitVars
            ' binds them by name.
            Dim cln As v_UserRolePermissionDataTable = CType(MyBase.Clone,v_UserRolePermissionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets the base Clone and Copy build an instance of this typed class instead of a
            ' plain DataTable.
            Return New v_UserRolePermissionDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each column field to an existing column by name. The indexer returns Nothing for a
        ''' missing name, so a table lacking a column leaves that field Nothing, and the error only
        ''' shows when the field is used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnU_ID = MyBase.Columns("U_ID")
            Me.columnqRoleID = MyBase.Columns("qRoleID")
            Me.columnWinForm = MyBase.Columns("WinForm")
            Me.columnqItemID = MyBase.Columns("qItemID")
            Me.columnItemName = MyBase.Columns("ItemName")
            Me.columnPropertyName = MyBase.Columns("PropertyName")
            Me.columnPropertyValue = MyBase.Columns("PropertyValue")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions used by
            ' Addv_UserRolePermissionRow: U_ID is 0 and PropertyValue is 6.
            Me.columnU_ID = New DataColumn("U_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_ID)
            Me.columnqRoleID = New DataColumn("qRoleID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqRoleID)
            Me.columnWinForm = New DataColumn("WinForm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWinForm)
            Me.columnqItemID = New DataColumn("qItemID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqItemID)
            Me.columnItemName = New DataColumn("ItemName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName)
            Me.columnPropertyName = New DataColumn("PropertyName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyName)
            Me.columnPropertyValue = New DataColumn("PropertyValue", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropertyValue)
            ' U_ID is the only column here that refuses DBNull. Every column is capped at 50
            ' characters except ItemName at 150, so, for example, a 51-character WinForm throws
            ' when it is assigned.
            Me.columnU_ID.AllowDBNull = false
            Me.columnU_ID.MaxLength = 50
            Me.columnqRoleID.MaxLength = 50
            Me.columnWinForm.MaxLength = 50
            Me.columnqItemID.MaxLength = 50
            Me.columnItemName.MaxLength = 150
            Me.columnPropertyName.MaxLength = 50
            Me.columnPropertyValue.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has the table's schema. It must still be passed to
        ''' Addv_UserRolePermissionRow(row) before it becomes part of the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newv_UserRolePermissionRow() As v_UserRolePermissionRow
            Return CType(Me.NewRow,v_UserRolePermissionRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method, so every row the table creates is a
        ''' v_UserRolePermissionRow. That is why the CType casts on NewRow results do not fail.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New v_UserRolePermissionRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(v_UserRolePermissionRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so handlers on the untyped RowChanged event fire before the
        ''' typed one. The Nothing test on the event's backing delegate avoids building event
        ''' arguments when no typed handler is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.v_UserRolePermissionRowChangedEvent) Is Nothing) Then
                RaiseEvent v_UserRolePermissionRowChanged(Me, New v_UserRolePermissionRowChangeEvent(CType(e.Row,v_UserRolePermissionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, for the Changing stage, which fires before the new values
        ''' are committed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.v_UserRolePermissionRowChangingEvent) Is Nothing) Then
                RaiseEvent v_UserRolePermissionRowChanging(Me, New v_UserRolePermissionRowChangeEvent(CType(e.Row,v_UserRolePermissionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' At this point the row is in the Deleted state, so handlers can read its column values
        ''' only through DataRowVersion.Original; a plain read throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.v_UserRolePermissionRowDeletedEvent) Is Nothing) Then
                RaiseEvent v_UserRolePermissionRowDeleted(Me, New v_UserRolePermissionRowChangeEvent(CType(e.Row,v_UserRolePermissionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the delete takes effect, while the row's current values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.v_UserRolePermissionRowDeletingEvent) Is Nothing) Then
                RaiseEvent v_UserRolePermissionRowDeleting(Me, New v_UserRolePermissionRowChangeEvent(CType(e.Row,v_UserRolePermissionRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove acts like Delete followed by AcceptChanges. The row leaves the table with no
        ''' pending deletion, so a data adapter has nothing to send for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removev_UserRolePermissionRow(ByVal row As v_UserRolePermissionRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table when it is serialized. The type is a
        ''' sequence of any number of XSD-namespace elements followed by at least one diffgram
        ''' element, and it carries fixed attributes for the dataset namespace and the table type
        ''' name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            Dim ds As dsClSecurity = New dsClSecurity()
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
            attribute2.FixedValue = "v_UserRolePermissionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset schema is added to xs unless xs already holds a schema with the same
            ' target namespace that writes out byte for byte the same.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is emptied before each candidate is written, so its length reflects
                        ' only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Equal lengths are checked first. The loop then advances both streams
                        ' until a byte differs or s1 ends. Reaching the end of s1 means every byte
                        ' matched, so the type is returned without adding a duplicate schema.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early Return as well as on the
                    ' fall-through path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema with that target namespace exists, or when none of them
            ' matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _User_UserRoleDataTable
        Inherits TypedTableBase(Of _User_UserRoleRow)
        
        ''' <summary>
        ''' InitClass runs between BeginInit and EndInit, so the new columns are set up as one
        ''' initialization step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "_User_UserRole"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the table's settings but not its columns or rows. CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from the owning DataSet's values, so values
        ''' that are not copied keep following the dataset. The source table must belong to a
        ''' DataSet, because table.DataSet is dereferenced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
        ''' The base constructor restores columns and rows from the serialized data. InitVars then
        ''' binds the typed column fields to those restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the column held in the field that the table's initialization assigns. Until that
        ''' has run, the value is Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property U_IDColumn() As DataColumn
            Get
                Return Me.columnU_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qRoleIDColumn() As DataColumn
            Get
                Return Me.columnqRoleID
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. Browsable(false) keeps it out of designer property grids.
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
        ''' The index runs from 0 to Count - 1. Any other value throws from the Rows indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _User_UserRoleRow
            Get
                Return CType(Me.Rows(index),_User_UserRoleRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events for _User_UserRole rows.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _User_UserRoleRowChanging As _User_UserRoleRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _User_UserRoleRowChanged As _User_UserRoleRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _User_UserRoleRowDeleting As _User_UserRoleRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event _User_UserRoleRowDeleted As _User_UserRoleRowChangeEventHandler
        
        ''' <summary>
        ''' The row must come from this table's NewRow and must not already be attached to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Add_User_UserRoleRow(ByVal row As _User_UserRoleRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The two values are placed by position into the table's column order, so U_ID must come
        ''' first and qRoleID second.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Add_User_UserRoleRow(ByVal U_ID As String, ByVal qRoleID As String) As _User_UserRoleRow
            Dim row_User_UserRoleRow As _User_UserRoleRow = CType(Me.NewRow,_User_UserRoleRow)
            Dim columnValuesArray() As Object = New Object() {U_ID, qRoleID}
            row_User_UserRoleRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_User_UserRoleRow)
            Return row_User_UserRoleRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches by the table's primary key and needs the values in the key's column
        ''' order. It returns Nothing when no row matches, and throws if the table has no primary
        ''' key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByU_IDqRoleID(ByVal U_ID As String, ByVal qRoleID As String) As _User_UserRoleRow
            Return CType(Me.Rows.Find(New Object() {U_ID, qRoleID}),_User_UserRoleRow)
        End Function
        
    End Class
    
End Class
End Namespace
