' Defines nested table types of the dsClSecurity DataSet: an XML schema provider for the
' password-history table, a complete permissions table, and the constructors and events of an
' authentication-log table. A new permissions table builds its columns in InitClass between
' BeginInit and EndInit. A cloned or deserialized one instead rebinds its column fields by name in
' InitVars, so every column accessor depends on one of these two paths having run. Row changes
' pass through the overridden On* handlers, which call the base handler first and then raise the
' matching typed event. GetTypedTableSchema describes a table as open XML content and adds the
' DataSet's own schema to the caller's schema set unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System.Xml.Schema

Namespace RS_Setting
    
    Partial Public Class dsClSecurity
        Inherits DataSet
        
        Partial Public Class _UserPasswordHstDataTable
            Inherits TypedTableBase(Of _UserPasswordHstRow)
            
            ''' <summary>
            ''' Builds the schema type for the password-history table: a sequence of any XSD
            ''' elements followed by one diffgram element, plus two fixed attributes naming the
            ''' DataSet namespace and the table type. Before returning, it makes sure the DataSet
            ''' schema appears in xs without adding a second identical copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As Xml.Schema.XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                ' A throwaway DataSet instance, used only to read its Namespace and its
                ' serializable schema; nothing else from it is kept.
                Dim ds As dsClSecurity = New dsClSecurity
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets any number of schema elements
                ' appear, including none, ahead of the diffgram element.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates content against a schema when one is known and skips it
                ' otherwise, so unknown inline schema content does not fail.
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs keeps its default of 1, so exactly one element from the diffgram
                ' namespace must follow the schema elements.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' FixedValue pins the attribute to the DataSet's namespace, so a document carrying
                ' a different value for it does not match this type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "_UserPasswordHstDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The DataSet schema is fetched once and is then either matched against the set or
                ' added to it.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Contains only shows that some schema with the same target namespace is present,
                ' not that it is this one, so each candidate's serialized bytes are compared next.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, while s2 is cleared with
                        ' SetLength(0) and refilled for each candidate, so one buffer serves the
                        ' whole loop.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Unequal lengths skip the byte scan entirely; for example, a
                            ' 1200-byte s1 against a 1180-byte candidate moves straight on to the
                            ' next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' pair that differs or when s1 runs out; because both lengths are
                                ' equal, s2 is never exhausted first.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1.Position equal to s1.Length ends the search and returns type
                                ' without touching xs.
                                If (s1.Position = s1.Length) Then
                                    ' Returning here leaves xs unchanged, so the same namespace
                                    ' does not get a duplicate schema added.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both memory streams on every exit, including
                        ' the early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema in xs has this target namespace or none of them compared
                ' equal; the DataSet schema is then added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class _UserPermissionDataTable
            Inherits Global.System.Data.TypedTableBase(Of _UserPermissionRow)
            
            ''' <summary>
            ''' Cached column references, filled by InitClass for a new table and by InitVars after
            ''' cloning or deserialization; the *Column properties below return them directly.
            ''' </summary>
            Private columnqItemID As Global.System.Data.DataColumn
            
            Private columnItemName As Global.System.Data.DataColumn
            
            Private columnWinForm As Global.System.Data.DataColumn
            
            Private columnPropertyName As Global.System.Data.DataColumn
            
            Private columnPropertyValue As Global.System.Data.DataColumn
            
            Private columnImgPath As Global.System.Data.DataColumn
            
            Private columnIconPath As Global.System.Data.DataColumn
            
            Private columnModuleName As Global.System.Data.DataColumn
            
            ''' <summary>
            ''' Sets TableName before InitClass so the columns and constraint are created on a table
            ''' that is already named "_UserPermission"; BeginInit and EndInit bracket the setup.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_UserPermission"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table without copying columns or rows;
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the
            ''' source's DataSet, so they otherwise stay inherited. The source table must belong to
            ''' a DataSet, otherwise reading table.DataSet's properties throws a
            ''' NullReferenceException.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names, for example "en-US" against
                ' "de-DE", rather than by object reference.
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
            ''' The base constructor restores columns and rows from the serialized data; InitVars
            ''' then points the column fields at those restored columns, since InitClass does not
            ''' run on this path.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qItemIDColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqItemID
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ItemNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnItemName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property WinFormColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnWinForm
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PropertyNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPropertyName
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property PropertyValueColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnPropertyValue
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ImgPathColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnImgPath
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property IconPathColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnIconPath
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ModuleNameColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnModuleName
                End Get
            End Property
            
            ''' <summary>
            ''' Row count of this table; Browsable(false) keeps it out of designer property grids.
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
            ''' Valid indexes run from 0 to Count - 1; the cast succeeds because NewRowFromBuilder
            ''' makes every row of this table a _UserPermissionRow.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Default Public ReadOnly Property Item(ByVal index As Integer) As _UserPermissionRow
                Get
                    Return CType(Me.Rows(index),_UserPermissionRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the On* overrides below, after the base
            ''' DataTable events, and give handlers the row already cast to _UserPermissionRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _UserPermissionRowChanging As _UserPermissionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _UserPermissionRowChanged As _UserPermissionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _UserPermissionRowDeleting As _UserPermissionRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _UserPermissionRowDeleted As _UserPermissionRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_UserPermissionRow(ByVal row As _UserPermissionRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_UserPermissionRow(ByVal qItemID As String, ByVal ItemName As String, ByVal WinForm As String, ByVal PropertyName As String, ByVal PropertyValue As String, ByVal ImgPath As String, ByVal IconPath As String, ByVal ModuleName As String) As _UserPermissionRow
                ' Values are assigned positionally through ItemArray, so the argument order must
                ' match the column order set up in InitClass.
                Dim row_UserPermissionRow As _UserPermissionRow = CType(Me.NewRow,_UserPermissionRow)
                Dim columnValuesArray() As Object = New Object() {qItemID, ItemName, WinForm, PropertyName, PropertyValue, ImgPath, IconPath, ModuleName}
                row_UserPermissionRow.ItemArray = columnValuesArray
                ' A qItemID that already exists, such as adding "A1" twice, makes Rows.Add throw a
                ' ConstraintException, and the row is not added.
                Me.Rows.Add(row_UserPermissionRow)
                Return row_UserPermissionRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqItemID(ByVal qItemID As String) As _UserPermissionRow
                ' Rows.Find searches the primary key that InitClass sets up on qItemID and returns
                ' Nothing when no row has that key.
                Return CType(Me.Rows.Find(New Object() {qItemID}),_UserPermissionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone creates the new table through CreateInstance and copies the
                ' schema; InitVars then rebinds the clone's column fields, which would otherwise
                ' not refer to the clone's columns.
                Dim cln As _UserPermissionDataTable = CType(MyBase.Clone,_UserPermissionDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' Lets the base DataTable create copies of this table as the typed class rather
                ' than as a plain DataTable.
                Return New _UserPermissionDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Looks columns up by name, so a table without one of these names leaves the
                ' matching field Nothing and its accessor returns Nothing.
                Me.columnqItemID = MyBase.Columns("qItemID")
                Me.columnItemName = MyBase.Columns("ItemName")
                Me.columnWinForm = MyBase.Columns("WinForm")
                Me.columnPropertyName = MyBase.Columns("PropertyName")
                Me.columnPropertyValue = MyBase.Columns("PropertyValue")
                Me.columnImgPath = MyBase.Columns("ImgPath")
                Me.columnIconPath = MyBase.Columns("IconPath")
                Me.columnModuleName = MyBase.Columns("ModuleName")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Columns are added in the same order as the ItemArray built by
                ' Add_UserPermissionRow; MappingType.Element writes each value as a child element
                ' in XML.
                Me.columnqItemID = New Global.System.Data.DataColumn("qItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqItemID)
                Me.columnItemName = New Global.System.Data.DataColumn("ItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnItemName)
                Me.columnWinForm = New Global.System.Data.DataColumn("WinForm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnWinForm)
                Me.columnPropertyName = New Global.System.Data.DataColumn("PropertyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPropertyName)
                Me.columnPropertyValue = New Global.System.Data.DataColumn("PropertyValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPropertyValue)
                Me.columnImgPath = New Global.System.Data.DataColumn("ImgPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImgPath)
                Me.columnIconPath = New Global.System.Data.DataColumn("IconPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnIconPath)
                Me.columnModuleName = New Global.System.Data.DataColumn("ModuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnModuleName)
                ' The unique constraint is created with isPrimaryKey True, which makes qItemID the
                ' primary key that FindByqItemID depends on.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqItemID}, true))
                ' qItemID is required, unique and at most 50 characters; assigning a 51-character
                ' string throws an ArgumentException.
                Me.columnqItemID.AllowDBNull = false
                Me.columnqItemID.Unique = true
                Me.columnqItemID.MaxLength = 50
                ' Every column rejects DBNull; ItemName, ImgPath and IconPath allow up to 150
                ' characters, and the remaining columns allow 50.
                Me.columnItemName.AllowDBNull = false
                Me.columnItemName.MaxLength = 150
                Me.columnWinForm.AllowDBNull = false
                Me.columnWinForm.MaxLength = 50
                Me.columnPropertyName.AllowDBNull = false
                Me.columnPropertyName.MaxLength = 50
                Me.columnPropertyValue.AllowDBNull = false
                Me.columnPropertyValue.MaxLength = 50
                Me.columnImgPath.AllowDBNull = false
                Me.columnImgPath.MaxLength = 150
                Me.columnIconPath.AllowDBNull = false
                Me.columnIconPath.MaxLength = 150
                Me.columnModuleName.AllowDBNull = false
                Me.columnModuleName.MaxLength = 50
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_UserPermissionRow() As _UserPermissionRow
                Return CType(Me.NewRow,_UserPermissionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New _UserPermissionRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(_UserPermissionRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base handler runs first so that the untyped RowChanged event fires, and the
                ' typed event is raised only when it has subscribers, so no event arguments are
                ' built otherwise.
                MyBase.OnRowChanged(e)
                If (Not (Me._UserPermissionRowChangedEvent) Is Nothing) Then
                    RaiseEvent _UserPermissionRowChanged(Me, New _UserPermissionRowChangeEvent(CType(e.Row,_UserPermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Changing fires before the change is committed, so handlers see the row as it is
                ' before the change.
                MyBase.OnRowChanging(e)
                If (Not (Me._UserPermissionRowChangingEvent) Is Nothing) Then
                    RaiseEvent _UserPermissionRowChanging(Me, New _UserPermissionRowChangeEvent(CType(e.Row,_UserPermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleted fires after the row has been marked deleted; reading its current values
                ' from a handler then throws a DeletedRowInaccessibleException.
                MyBase.OnRowDeleted(e)
                If (Not (Me._UserPermissionRowDeletedEvent) Is Nothing) Then
                    RaiseEvent _UserPermissionRowDeleted(Me, New _UserPermissionRowChangeEvent(CType(e.Row,_UserPermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Deleting fires while the row's values can still be read, which makes it the last
                ' point at which handlers can inspect them.
                MyBase.OnRowDeleting(e)
                If (Not (Me._UserPermissionRowDeletingEvent) Is Nothing) Then
                    RaiseEvent _UserPermissionRowDeleting(Me, New _UserPermissionRowChangeEvent(CType(e.Row,_UserPermissionRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_UserPermissionRow(ByVal row As _UserPermissionRow)
                ' Rows.Remove takes the row out at once instead of marking it deleted, so no
                ' pending deletion remains to be written back to a data source.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the schema type for this table the same way as the password-history version:
            ''' the same open content and fixed namespace attribute, with only the table type name
            ''' changed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
                Dim ds As dsClSecurity = New dsClSecurity
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' This value names this table class, so it must change together with the class
                ' name.
                attribute2.FixedValue = "_UserPermissionDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Same namespace check, byte comparison and early return as above, so repeated
                ' schema requests for several tables add the DataSet schema to xs only once.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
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
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Adds the DataSet schema only when no identical copy was found in xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _UserAuthenticationLogDataTable
            Inherits TypedTableBase(Of _UserAuthenticationLogRow)
            
            ''' <summary>
            ''' Names the table "_UserAuthenticationLog" and then builds it inside a
            ''' BeginInit/EndInit pair, as the permissions table does.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "_UserAuthenticationLog"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table using the same rules as the
            ''' permissions table: CaseSensitive, Locale and Namespace only when they differ from
            ''' the source's DataSet; the source must belong to a DataSet.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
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
            ''' Typed row events for the authentication-log table; each is declared with
            ''' _UserAuthenticationLogRowChangeEventHandler and carries the changed row to its
            ''' handlers.
            ''' </summary>
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _UserAuthenticationLogRowChanging As _UserAuthenticationLogRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _UserAuthenticationLogRowChanged As _UserAuthenticationLogRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _UserAuthenticationLogRowDeleting As _UserAuthenticationLogRowChangeEventHandler
            
            <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _UserAuthenticationLogRowDeleted As _UserAuthenticationLogRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
