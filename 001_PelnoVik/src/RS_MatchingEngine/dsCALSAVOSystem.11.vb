' Defines two strongly typed tables nested in the dsCALSAVOSystem DataSet. The first is keyed on
' the string pair qFunction and qRoleID. The second holds one required string column, U_ID. A
' fresh table builds its columns in InitClass; after cloning or deserialization, InitVars looks
' the columns up again by name so the cached column fields point at the live columns. Rows are
' created through NewRow, which the DataTable base routes into NewRowFromBuilder to get the typed
' row class. GetTypedTableSchema supplies the XML schema used when a table is serialized, and adds
' the DataSet's schema to the caller's set unless an identical one is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml


Namespace RS_MatchingEngine
    
    #Region "Typed DataSets"
    
    Partial Public Class dsCALSAVOSystem
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIONotification_FunctionRolePdfDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotification_FunctionRolePdfRow)
            
            ''' <summary>
            ''' Raised from OnRowDeleting after the base class has run its own RowDeleting handling.
            ''' The handler gets the typed row and the DataRowAction.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowDeleting As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted once the base class has finished processing the deletion.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_FunctionRolePdfRowDeleted As aaDORDAVIONotification_FunctionRolePdfRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIONotification_FunctionRolePdfRow(ByVal row As aaDORDAVIONotification_FunctionRolePdfRow)
                ' The row must have been made by this table's NewRow path and must not already be
                ' in a table, or Rows.Add throws. A row whose (qFunction, qRoleID) pair already
                ' exists is rejected with a ConstraintException.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIONotification_FunctionRolePdfRow(ByVal qFunction As String, ByVal qRoleID As String) As aaDORDAVIONotification_FunctionRolePdfRow
                ' NewRow calls NewRowFromBuilder, so the cast to the typed row always succeeds
                ' here. The row is detached until the Add below.
                Dim rowaaDORDAVIONotification_FunctionRolePdfRow As aaDORDAVIONotification_FunctionRolePdfRow = CType(Me.NewRow,aaDORDAVIONotification_FunctionRolePdfRow)
                ' Values are matched to columns by position, in the order InitClass added them:
                ' qFunction first, then qRoleID. A value longer than the 50-character MaxLength is
                ' rejected when the array is assigned.
                Dim columnValuesArray() As Object = New Object() {qFunction, qRoleID}
                rowaaDORDAVIONotification_FunctionRolePdfRow.ItemArray = columnValuesArray
                ' The unique key is checked at this point. Calling this twice with ("A", "R1")
                ' throws a ConstraintException on the second call, and that second row is not kept
                ' in Rows.
                Me.Rows.Add(rowaaDORDAVIONotification_FunctionRolePdfRow)
                Return rowaaDORDAVIONotification_FunctionRolePdfRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqFunctionqRoleID(ByVal qFunction As String, ByVal qRoleID As String) As aaDORDAVIONotification_FunctionRolePdfRow
                ' Find uses the primary key set up by the unique constraint in InitClass. The
                ' values must be given in key order: qFunction, then qRoleID. When no row matches,
                ' Find returns Nothing and the cast passes Nothing through. Text matching follows
                ' the table's CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qFunction, qRoleID}),aaDORDAVIONotification_FunctionRolePdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base clone copies the schema but not the rows, and it can replace the
                ' columns the constructor made. InitVars therefore points the typed column fields
                ' at the clone's own columns; without it, the accessors could refer to columns
                ' that are not in the clone.
                Dim cln As aaDORDAVIONotification_FunctionRolePdfDataTable = CType(MyBase.Clone,aaDORDAVIONotification_FunctionRolePdfDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy create this typed class rather than a plain
                ' DataTable, so the CType in Clone succeeds.
                Return New aaDORDAVIONotification_FunctionRolePdfDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' The names must match those used in InitClass. A name lookup that finds no column
                ' returns Nothing, which would leave the field empty.
                Me.columnqFunction = MyBase.Columns("qFunction")
                Me.columnqRoleID = MyBase.Columns("qRoleID")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' MappingType.Element makes the column serialize as a child element of each row in
                ' XML.
                Me.columnqFunction = New Global.System.Data.DataColumn("qFunction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqFunction)
                Me.columnqRoleID = New Global.System.Data.DataColumn("qRoleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRoleID)
                ' The final True makes this constraint the primary key, which is what Find relies
                ' on. It spans both columns, so only the pair must be unique: ("A", "R1") and
                ' ("A", "R2") can both exist.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqFunction, Me.columnqRoleID}, true))
                ' Neither key column accepts DBNull, so a row missing either value is refused when
                ' it is added or when its edit ends.
                Me.columnqFunction.AllowDBNull = false
                Me.columnqFunction.MaxLength = 50
                Me.columnqRoleID.AllowDBNull = false
                Me.columnqRoleID.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIONotification_FunctionRolePdfRow() As aaDORDAVIONotification_FunctionRolePdfRow
                ' Returns a detached row with the table's columns. It appears in Rows only after
                ' AddaaDORDAVIONotification_FunctionRolePdfRow(row).
                Return CType(Me.NewRow,aaDORDAVIONotification_FunctionRolePdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, so every row the table creates is of the typed row
                ' class.
                Return New aaDORDAVIONotification_FunctionRolePdfRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it builds typed row arrays for
                ' this table.
                Return GetType(aaDORDAVIONotification_FunctionRolePdfRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base runs first, so the plain DataTable RowChanged handlers fire before the
                ' typed event.
                MyBase.OnRowChanged(e)
                ' Checks for an attached handler first, so no event-args object is allocated when
                ' nobody listens.
                If (Not (Me.aaDORDAVIONotification_FunctionRolePdfRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_FunctionRolePdfRowChanged(Me, New aaDORDAVIONotification_FunctionRolePdfRowChangeEvent(CType(e.Row,aaDORDAVIONotification_FunctionRolePdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed. The base handling runs first, then the
                ' typed handlers see the same row and action.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIONotification_FunctionRolePdfRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_FunctionRolePdfRowChanging(Me, New aaDORDAVIONotification_FunctionRolePdfRowChangeEvent(CType(e.Row,aaDORDAVIONotification_FunctionRolePdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires after the row's state has become Deleted. Its column values can then be
                ' read only through the Original row version.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIONotification_FunctionRolePdfRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_FunctionRolePdfRowDeleted(Me, New aaDORDAVIONotification_FunctionRolePdfRowChangeEvent(CType(e.Row,aaDORDAVIONotification_FunctionRolePdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Fires before the row is marked deleted, while its current values can still be
                ' read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIONotification_FunctionRolePdfRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIONotification_FunctionRolePdfRowDeleting(Me, New aaDORDAVIONotification_FunctionRolePdfRowChangeEvent(CType(e.Row,aaDORDAVIONotification_FunctionRolePdfRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIONotification_FunctionRolePdfRow(ByVal row As aaDORDAVIONotification_FunctionRolePdfRow)
                ' Rows.Remove deletes the row and detaches it at once. No pending deletion is left
                ' for a later update to send.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' Builds the schema type for XML serialization of this table. It is a sequence of
                ' any XML Schema elements (zero to unbounded), followed by one required diffgram
                ' element. Both are processed laxly, so the payload is the schema followed by the
                ' data as a diffgram.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance supplies the namespace and the full schema, independent
                ' of any populated instance.
                Dim ds As dsCALSAVOSystem = New dsCALSAVOSystem()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values record the DataSet namespace and the table type name in
                ' the schema, so a reader can tell which typed table the payload belongs to.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIONotification_FunctionRolePdfDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' If the caller's set has no schema for this target namespace, the comparison is
                ' skipped and the schema is added straight away.
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each existing schema in
                        ' the same target namespace is written into s2 and compared with it byte
                        ' by byte.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the bytes of the previous candidate before the
                            ' next one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips the byte loop for any candidate that
                            ' cannot be identical.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams together and stops at the first differing
                                ' byte or at the end of s1.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The set already
                                ' holds this exact schema, so the type is returned without adding
                                ' a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return and any exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached only when the namespace is absent or no existing schema matches byte for
                ' byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIONotification_UserListDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIONotification_UserListRow)
            
            ''' <summary>
            ''' Cached handle for the U_ID column. It is set by InitClass for a new table and by
            ''' InitVars after cloning or deserialization, and it is Nothing before either runs.
            ''' </summary>
            Private columnU_ID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass, so the columns are added to a table that
                ' is already named.
                MyBase.New
                Me.TableName = "aaDORDAVIONotification_UserList"
                ' InitClass runs between BeginInit and EndInit, so the column setup is handled as
                ' a single initialization.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies only table-level settings from the source. No columns are added and
                ' InitClass is not called, so columnU_ID stays Nothing until InitVars runs after
                ' columns exist. The source table must belong to a DataSet, because its DataSet is
                ' read below.
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the source DataSet's value.
                ' Matching values are left for the table to take from the DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, not by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data.
                ' InitVars then points columnU_ID at the restored column.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property U_IDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnU_ID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every DataRow in Rows, including rows whose state is Deleted that
                    ' have not yet been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIONotification_UserListRow
                Get
                    ' The index is zero-based. An index outside 0 to Count - 1 throws from the
                    ' Rows indexer.
                    Return CType(Me.Rows(index),aaDORDAVIONotification_UserListRow)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_UserListRowChanging As aaDORDAVIONotification_UserListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_UserListRowChanged As aaDORDAVIONotification_UserListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_UserListRowDeleting As aaDORDAVIONotification_UserListRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIONotification_UserListRowDeleted As aaDORDAVIONotification_UserListRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIONotification_UserListRow(ByVal row As aaDORDAVIONotification_UserListRow)
                ' The row must come from this table's NewaaDORDAVIONotification_UserListRow and must
                ' not already be in a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIONotification_UserListRow(ByVal U_ID As String) As aaDORDAVIONotification_UserListRow
                ' Goes through NewRowFromBuilder, so the row is of the typed class, detached until
                ' added.
                Dim rowaaDORDAVIONotification_UserListRow As aaDORDAVIONotification_UserListRow = CType(Me.NewRow,aaDORDAVIONotification_UserListRow)
                ' There is one column, so the array holds only U_ID. Nothing cannot be stored,
                ' because AllowDBNull is false.
                Dim columnValuesArray() As Object = New Object() {U_ID}
                rowaaDORDAVIONotification_UserListRow.ItemArray = columnValuesArray
                ' This table has no unique constraint, so duplicates are allowed. Adding "U1"
                ' twice leaves two rows and Count is 2.
                Me.Rows.Add(rowaaDORDAVIONotification_UserListRow)
                Return rowaaDORDAVIONotification_UserListRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As with the other table, the base clone copies the schema only, and InitVars
                ' points columnU_ID at the clone's own column.
                Dim cln As aaDORDAVIONotification_UserListDataTable = CType(MyBase.Clone,aaDORDAVIONotification_UserListDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base Clone and Copy create this typed class, so the CType in Clone
                ' succeeds.
                Return New aaDORDAVIONotification_UserListDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Rebinds the field by name. The name must match the one given in InitClass.
                Me.columnU_ID = MyBase.Columns("U_ID")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The column is created as a String mapped to an XML element, with no expression.
                Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnU_ID)
                ' U_ID is required and limited to 50 characters. Both rules are checked when a
                ' value is set or a row is added.
                Me.columnU_ID.AllowDBNull = false
                Me.columnU_ID.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIONotification_UserListRow() As aaDORDAVIONotification_UserListRow
                ' Returns a detached typed row, which is not counted in Count until it is passed
                ' to AddaaDORDAVIONotification_UserListRow.
                Return CType(Me.NewRow,aaDORDAVIONotification_UserListRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base NewRow calls this, so every row created here is an
                ' aaDORDAVIONotification_UserListRow.
                Return New aaDORDAVIONotification_UserListRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use for this table's typed row arrays.
                Return GetType(aaDORDAVIONotification_UserListRow)
            End Function
            
        End Class
        
    End Class
    
    #End Region
    
End Namespace
