' Defines two strongly typed in-memory tables inside a security DataSet. One holds per-user role
' permission entries as seven string columns, and the other holds user-to-role pairs keyed on both
' columns together. Each table builds its columns in InitClass and keeps references to them in
' fields; InitVars re-binds those fields by column name after Clone or deserialization, so typed
' accessors refer to the copy's own columns. Rows are added, removed and found through the
' standard Rows collection, and the On* overrides forward base row events as typed events that
' carry the typed row. GetTypedTableSchema lets XML serialization describe the permission table by
' pointing at the enclosing DataSet's schema, which it adds to a schema set only when no
' byte-identical copy is already there.
Namespace RS_Setting
    
    Partial Public Class dsClSecurity
        Inherits Global.System.Data.DataSet
        
        Partial Public Class v_UserRolePermissionDataTable
            Inherits Global.System.Data.TypedTableBase(Of v_UserRolePermissionRow)
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base table has handled the change, and only when
            ''' at least one handler is attached.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_UserRolePermissionRowChanged As v_UserRolePermissionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_UserRolePermissionRowDeleting As v_UserRolePermissionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event v_UserRolePermissionRowDeleted As v_UserRolePermissionRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Addv_UserRolePermissionRow(ByVal row As v_UserRolePermissionRow)
                ' Rows.Add enforces the column rules from InitClass, such as non-null U_ID and the
                ' length limits, and it throws if the row already belongs to a table.
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Addv_UserRolePermissionRow(ByVal U_ID As String, ByVal qRoleID As String, ByVal WinForm As String, ByVal qItemID As String, ByVal ItemName As String, ByVal PropertyName As String, ByVal PropertyValue As String) As v_UserRolePermissionRow
                ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds;
                ' the row stays detached until Rows.Add.
                Dim rowv_UserRolePermissionRow As v_UserRolePermissionRow = CType(Me.NewRow,v_UserRolePermissionRow)
                Dim columnValuesArray() As Object = New Object() {U_ID, qRoleID, WinForm, qItemID, ItemName, PropertyName, PropertyValue}
                ' All seven values are assigned in one step. A value longer than its column's
                ' MaxLength, such as a 51-character WinForm, is rejected before the row reaches
                ' the table.
                rowv_UserRolePermissionRow.ItemArray = columnValuesArray
                ' Adding raises the change events, so typed RowChanged handlers run before the row
                ' is returned to the caller.
                Me.Rows.Add(rowv_UserRolePermissionRow)
                Return rowv_UserRolePermissionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new object through CreateInstance and copies the
                ' schema, but the copy's column fields are still unset. InitVars looks them up by
                ' name so the typed accessors on the clone use the clone's columns.
                Dim cln As v_UserRolePermissionDataTable = CType(MyBase.Clone,v_UserRolePermissionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this when it needs a fresh table of the same kind, so it
                ' must return this typed class; a plain DataTable would make the cast in Clone
                ' fail.
                Return New v_UserRolePermissionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Columns are looked up by name. If a name is absent, the field ends up as Nothing
                ' rather than raising an error, so renaming a column in InitClass requires the
                ' same change here.
                Me.columnU_ID = MyBase.Columns("U_ID")
                Me.columnqRoleID = MyBase.Columns("qRoleID")
                Me.columnWinForm = MyBase.Columns("WinForm")
                Me.columnqItemID = MyBase.Columns("qItemID")
                Me.columnItemName = MyBase.Columns("ItemName")
                Me.columnPropertyName = MyBase.Columns("PropertyName")
                Me.columnPropertyValue = MyBase.Columns("PropertyValue")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The order of the Columns.Add calls fixes each column's ItemArray position, which
                ' the seven-value add method depends on.
                Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnU_ID)
                Me.columnqRoleID = New Global.System.Data.DataColumn("qRoleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRoleID)
                Me.columnWinForm = New Global.System.Data.DataColumn("WinForm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWinForm)
                Me.columnqItemID = New Global.System.Data.DataColumn("qItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqItemID)
                Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnItemName)
                Me.columnPropertyName = New Global.System.Data.DataColumn("PropertyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPropertyName)
                Me.columnPropertyValue = New Global.System.Data.DataColumn("PropertyValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPropertyValue)
                ' U_ID is the only required column; every other column accepts DBNull.
                Me.columnU_ID.AllowDBNull = false
                ' Length limits are counted in characters: 50 for every column except ItemName,
                ' which allows 150.
                Me.columnU_ID.MaxLength = 50
                Me.columnqRoleID.MaxLength = 50
                Me.columnWinForm.MaxLength = 50
                Me.columnqItemID.MaxLength = 50
                Me.columnItemName.MaxLength = 150
                Me.columnPropertyName.MaxLength = 50
                Me.columnPropertyValue.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function Newv_UserRolePermissionRow() As v_UserRolePermissionRow
                ' The returned row carries this table's schema but is detached. It must be added
                ' through the add methods or Rows.Add to become part of the table.
                Return CType(Me.NewRow,v_UserRolePermissionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' The base class calls this for every new row, so every row in the table is the
                ' typed row class.
                Return New v_UserRolePermissionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' Tells the base class which row type to use when it creates typed row arrays.
                Return GetType(v_UserRolePermissionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Base processing runs first, so handlers on the untyped RowChanged event see the
                ' change before typed handlers. The null test on the backing field skips building
                ' event arguments when nobody listens.
                MyBase.OnRowChanged(e)
                If (Not (Me.v_UserRolePermissionRowChangedEvent) Is Nothing) Then
                    RaiseEvent v_UserRolePermissionRowChanged(Me, New v_UserRolePermissionRowChangeEvent(CType(e.Row,v_UserRolePermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Follows the same order as OnRowChanged: base handling first, then the typed
                ' changing event only if a handler exists.
                MyBase.OnRowChanging(e)
                If (Not (Me.v_UserRolePermissionRowChangingEvent) Is Nothing) Then
                    RaiseEvent v_UserRolePermissionRowChanging(Me, New v_UserRolePermissionRowChangeEvent(CType(e.Row,v_UserRolePermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs the row is already in the Deleted state, so handlers
                ' cannot read its current values.
                MyBase.OnRowDeleted(e)
                If (Not (Me.v_UserRolePermissionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent v_UserRolePermissionRowDeleted(Me, New v_UserRolePermissionRowChangeEvent(CType(e.Row,v_UserRolePermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Raised before the deletion completes, while the row's values can still be read.
                MyBase.OnRowDeleting(e)
                If (Not (Me.v_UserRolePermissionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent v_UserRolePermissionRowDeleting(Me, New v_UserRolePermissionRowChangeEvent(CType(e.Row,v_UserRolePermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Removev_UserRolePermissionRow(ByVal row As v_UserRolePermissionRow)
                ' Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so it will not appear as a pending deletion when changes are collected.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' The returned complex type is a sequence of any number of elements from the XML
                ' Schema namespace, followed by one diffgram element. Fixed attributes on it
                ' record the DataSet namespace and this table's type name.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A new DataSet instance is created only to read its namespace and its
                ' serializable schema.
                Dim ds As dsClSecurity = New dsClSecurity()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' A maximum of Decimal.MaxValue means unbounded occurrences of the schema element.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one diffgram element is required after the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "v_UserRolePermissionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A duplicate check is needed only when the set already holds schemas for the
                ' DataSet's target namespace; otherwise the code goes straight to adding.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and compared against each
                        ' candidate written into s2.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' s2 is cleared for each candidate so an earlier schema's bytes cannot
                            ' leak into the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot be identical, so the
                            ' byte walk runs only for equal lengths.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first differing byte. For example, with 10-byte streams that
                                ' differ at index 3, reading index 3 moves Position to 4, the
                                ' comparison fails, and 4 is not 10, so that candidate does not
                                ' match.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Only a full byte-for-byte match reaches the end of s1. The type
                                ' is then returned without adding the schema again, so the set
                                ' does not get a duplicate.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both buffers on every exit, including the early
                        ' return on a match and any exception during writing.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace had no schemas or none matched exactly.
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
            Inherits Global.System.Data.TypedTableBase(Of _User_UserRoleRow)
            
            ''' <summary>
            ''' Set by InitClass for a new table and by InitVars after Clone or deserialization; the
            ''' typed column properties return these fields.
            ''' </summary>
            Private columnU_ID As Global.System.Data.DataColumn
            
            Private columnqRoleID As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the schema is built. BeginInit and EndInit bracket
                ' the column and constraint setup in InitClass.
                Me.TableName = "_User_UserRole"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                ' Copies a table's settings without building columns. CaseSensitive, Locale and
                ' Namespace are copied only where the source differs from its own DataSet, so the
                ' source table must belong to a DataSet.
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
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns from serialized data, and InitVars
                ' then binds the column fields to them.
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qRoleIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqRoleID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Counts every entry in Rows, including rows marked Deleted that have not yet
                    ' been accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _User_UserRoleRow
                Get
                    ' An index outside the range of Rows throws; the cast succeeds because
                    ' NewRowFromBuilder creates typed rows.
                    Return CType(Me.Rows(index),_User_UserRoleRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterpart of the base RowChanging event for this table's rows.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _User_UserRoleRowChanging As _User_UserRoleRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _User_UserRoleRowChanged As _User_UserRoleRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _User_UserRoleRowDeleting As _User_UserRoleRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _User_UserRoleRowDeleted As _User_UserRoleRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_User_UserRoleRow(ByVal row As _User_UserRoleRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_User_UserRoleRow(ByVal U_ID As String, ByVal qRoleID As String) As _User_UserRoleRow
                ' Values follow column order U_ID then qRoleID. A pair that already exists
                ' violates Constraint1, and a Nothing in either position breaks the non-null rule,
                ' so Rows.Add throws in both cases.
                Dim row_User_UserRoleRow As _User_UserRoleRow = CType(Me.NewRow,_User_UserRoleRow)
                Dim columnValuesArray() As Object = New Object() {U_ID, qRoleID}
                row_User_UserRoleRow.ItemArray = columnValuesArray
                Me.Rows.Add(row_User_UserRoleRow)
                Return row_User_UserRoleRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByU_IDqRoleID(ByVal U_ID As String, ByVal qRoleID As String) As _User_UserRoleRow
                ' Find searches by the primary key that Constraint1 sets up, with values in key
                ' column order, and returns Nothing when there is no match. For example,
                ' ("u1","r2") returns only the row whose U_ID is "u1" and whose qRoleID is "r2".
                Return CType(Me.Rows.Find(New Object() {U_ID, qRoleID}),_User_UserRoleRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' As with the permission table, the clone's column fields must be re-bound to the
                ' clone's own columns.
                Dim cln As _User_UserRoleDataTable = CType(MyBase.Clone,_User_UserRoleDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base class create copies that are this typed class, which the cast in
                ' Clone depends on.
                Return New _User_UserRoleDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Re-binds both column fields by name after Clone or deserialization.
                Me.columnU_ID = MyBase.Columns("U_ID")
                Me.columnqRoleID = MyBase.Columns("qRoleID")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                Me.columnU_ID = New Global.System.Data.DataColumn("U_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnU_ID)
                Me.columnqRoleID = New Global.System.Data.DataColumn("qRoleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqRoleID)
                ' Passing true makes the (U_ID, qRoleID) pair the primary key. A user can hold
                ' many roles, but each pairing can appear only once, and Find depends on this key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnU_ID, Me.columnqRoleID}, true))
                Me.columnU_ID.AllowDBNull = false
                Me.columnU_ID.MaxLength = 50
                ' Both key columns are required, so neither part of a user-role pair can be null.
                Me.columnqRoleID.AllowDBNull = false
                Me.columnqRoleID.MaxLength = 50
            End Sub
            
        End Class
        
    End Class
    
End Namespace
