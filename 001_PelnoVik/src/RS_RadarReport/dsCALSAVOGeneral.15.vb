' Defines two strongly typed tables nested inside the dsCALSAVOGeneral DataSet, each keeping a
' typed view over the standard DataTable machinery. For aaDORDAVIOMngCalsavoDataTable, InitClass
' builds the thirteen columns and their constraints, and InitVars re-binds the column fields after
' cloning. Rows are then created through NewRowFromBuilder, added, found by qManagerCode and
' removed, with each base row event re-raised as a typed event. GetTypedTableSchema describes the
' table to XML serialization and registers the DataSet schema at most once per identical copy.
' aaDORDAVIOGeneralStaticCalsavoDataTable follows the same pattern for a three-column table, with
' constructors for new, copied and deserialized instances.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace RS_RadarReport
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOMngCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging before a change is committed, with the row already cast to
            ''' the typed row class.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowChanging As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowChanged after the base table has applied the change, carrying the
            ''' same DataRowAction the base event reported.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowChanged As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleting, while the row still holds its current values.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowDeleting As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Raised from OnRowDeleted, after the row has moved to the Deleted state or left the
            ''' table.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowDeleted As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOMngCalsavoRow(ByVal row As aaDORDAVIOMngCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOMngCalsavoRow( _
                        ByVal qManagerCode As String,  _
                        ByVal ManagerName As String,  _
                        ByVal ICNoPassportNo As String,  _
                        ByVal CMSRLNo As String,  _
                        ByVal InternalExternal As Integer,  _
                        ByVal Active As Boolean,  _
                        ByVal Path As String,  _
                        ByVal StartRow As Integer,  _
                        ByVal LastUploadDate As Date,  _
                        ByVal qCountryID As String,  _
                        ByVal ManagerType As String,  _
                        ByVal KeyInDate As Date,  _
                        ByVal KeyInBy As String) As aaDORDAVIOMngCalsavoRow
                ' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row
                ' cannot fail.
                Dim rowaaDORDAVIOMngCalsavoRow As aaDORDAVIOMngCalsavoRow = CType(Me.NewRow,aaDORDAVIOMngCalsavoRow)
                ' The values are boxed positionally, so the Integer, Boolean and Date arguments
                ' land in the columns of matching type only while this order matches the column
                ' order.
                Dim columnValuesArray() As Object = New Object() {qManagerCode, ManagerName, ICNoPassportNo, CMSRLNo, InternalExternal, Active, Path, StartRow, LastUploadDate, qCountryID, ManagerType, KeyInDate, KeyInBy}
                ' Assigning ItemArray converts and checks every value before the row is attached,
                ' so a value that cannot be stored throws here and leaves the table untouched.
                rowaaDORDAVIOMngCalsavoRow.ItemArray = columnValuesArray
                ' The unique check on qManagerCode runs here: adding "M01" twice raises a
                ' ConstraintException on the second call, and the first row stays in the table.
                Me.Rows.Add(rowaaDORDAVIOMngCalsavoRow)
                Return rowaaDORDAVIOMngCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqManagerCode(ByVal qManagerCode As String) As aaDORDAVIOMngCalsavoRow
                ' Rows.Find searches the primary key that InitClass declares through Constraint1.
                ' It returns Nothing when no row matches, and string matching follows the table's
                ' CaseSensitive setting.
                Return CType(Me.Rows.Find(New Object() {qManagerCode}),aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' The base Clone builds the copy through CreateInstance and copies the columns and
                ' constraints but no rows, so the typed column fields of the copy are still unset
                ' at this point.
                Dim cln As aaDORDAVIOMngCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOMngCalsavoDataTable)
                ' Without this call every column property on the clone would return Nothing, even
                ' though the columns exist in its Columns collection.
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base class calls this whenever it needs an empty instance of the same table
                ' type, as Clone does.
                Return New aaDORDAVIOMngCalsavoDataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                ' Each lookup is by column name. If a name here differs from the one InitClass
                ' uses, the field silently becomes Nothing instead of throwing, so a rename has to
                ' be made in both methods.
                Me.columnqManagerCode = MyBase.Columns("qManagerCode")
                Me.columnManagerName = MyBase.Columns("ManagerName")
                Me.columnICNoPassportNo = MyBase.Columns("ICNoPassportNo")
                Me.columnCMSRLNo = MyBase.Columns("CMSRLNo")
                Me.columnInternalExternal = MyBase.Columns("InternalExternal")
                Me.columnActive = MyBase.Columns("Active")
                Me.columnPath = MyBase.Columns("Path")
                Me.columnStartRow = MyBase.Columns("StartRow")
                Me.columnLastUploadDate = MyBase.Columns("LastUploadDate")
                Me.columnqCountryID = MyBase.Columns("qCountryID")
                Me.columnManagerType = MyBase.Columns("ManagerType")
                Me.columnKeyInDate = MyBase.Columns("KeyInDate")
                Me.columnKeyInBy = MyBase.Columns("KeyInBy")
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' Each column is created and added in the order that AddaaDORDAVIOMngCalsavoRow's value
                ' array relies on.
                Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                ' Columns.Add fixes each column's ordinal in call order, and ItemArray assignments
                ' depend on those ordinals.
                MyBase.Columns.Add(Me.columnqManagerCode)
                Me.columnManagerName = New Global.System.Data.DataColumn("ManagerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManagerName)
                Me.columnICNoPassportNo = New Global.System.Data.DataColumn("ICNoPassportNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnICNoPassportNo)
                Me.columnCMSRLNo = New Global.System.Data.DataColumn("CMSRLNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCMSRLNo)
                Me.columnInternalExternal = New Global.System.Data.DataColumn("InternalExternal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnInternalExternal)
                Me.columnActive = New Global.System.Data.DataColumn("Active", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnActive)
                Me.columnPath = New Global.System.Data.DataColumn("Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPath)
                Me.columnStartRow = New Global.System.Data.DataColumn("StartRow", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnStartRow)
                Me.columnLastUploadDate = New Global.System.Data.DataColumn("LastUploadDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastUploadDate)
                Me.columnqCountryID = New Global.System.Data.DataColumn("qCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnqCountryID)
                Me.columnManagerType = New Global.System.Data.DataColumn("ManagerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnManagerType)
                Me.columnKeyInDate = New Global.System.Data.DataColumn("KeyInDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInDate)
                Me.columnKeyInBy = New Global.System.Data.DataColumn("KeyInBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnKeyInBy)
                ' The final True makes this unique constraint the table's primary key, and
                ' FindByqManagerCode and Rows.Find depend on that key.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqManagerCode}, true))
                ' Because AllowDBNull is off and there is no default value, a row from
                ' NewaaDORDAVIOMngCalsavoRow cannot be added until this column is set.
                Me.columnqManagerCode.AllowDBNull = false
                Me.columnqManagerCode.Unique = true
                ' MaxLength is checked whenever a value is stored: a 16-character code throws an
                ' ArgumentException, and a 15-character code is accepted.
                Me.columnqManagerCode.MaxLength = 15
                Me.columnManagerName.AllowDBNull = false
                Me.columnManagerName.MaxLength = 50
                Me.columnICNoPassportNo.AllowDBNull = false
                Me.columnICNoPassportNo.MaxLength = 15
                Me.columnCMSRLNo.AllowDBNull = false
                Me.columnCMSRLNo.MaxLength = 25
                Me.columnInternalExternal.AllowDBNull = false
                Me.columnActive.AllowDBNull = false
                Me.columnPath.AllowDBNull = false
                ' Integer.MaxValue leaves Path with no practical length limit, unlike the bounded
                ' string columns.
                Me.columnPath.MaxLength = 2147483647
                Me.columnStartRow.AllowDBNull = false
                Me.columnLastUploadDate.AllowDBNull = false
                Me.columnqCountryID.AllowDBNull = false
                ' qCountryID takes at most two characters, so storing "ABC" throws when the value
                ' is set.
                Me.columnqCountryID.MaxLength = 2
                Me.columnManagerType.AllowDBNull = false
                ' ManagerType uses the same unbounded length as Path.
                Me.columnManagerType.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                ' Every column in this table disallows DBNull, so each of the thirteen values must
                ' be set before Rows.Add accepts a row.
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOMngCalsavoRow() As aaDORDAVIOMngCalsavoRow
                ' The returned row is detached and holds DBNull in every column. It has to be
                ' filled in completely before AddaaDORDAVIOMngCalsavoRow(row), or Rows.Add throws
                ' NoNullAllowedException.
                Return CType(Me.NewRow,aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' DataTable.NewRow and loading code create rows through this override, so every
                ' row in the table is an aaDORDAVIOMngCalsavoRow and the typed casts elsewhere
                ' hold.
                Return New aaDORDAVIOMngCalsavoRow(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                ' The base table uses this type when it has to create arrays of rows, such as the
                ' results of Select.
                Return GetType(aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' The base call comes first, so plain RowChanged handlers run before the typed
                ' handlers. The Nothing check skips allocating the typed event arguments when no
                ' typed handler is attached.
                MyBase.OnRowChanged(e)
                If (Not (Me.aaDORDAVIOMngCalsavoRowChangedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOMngCalsavoRowChanged(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Same pattern as OnRowChanged. Here the typed handlers see the row before the
                ' pending change takes effect.
                MyBase.OnRowChanging(e)
                If (Not (Me.aaDORDAVIOMngCalsavoRowChangingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOMngCalsavoRowChanging(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' By the time this runs, the row may be in the Deleted state, so reading its
                ' current values from a handler can throw.
                MyBase.OnRowDeleted(e)
                If (Not (Me.aaDORDAVIOMngCalsavoRowDeletedEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOMngCalsavoRowDeleted(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                ' Typed handlers run after the base Deleting handlers and before the deletion is
                ' carried out.
                MyBase.OnRowDeleting(e)
                If (Not (Me.aaDORDAVIOMngCalsavoRowDeletingEvent) Is Nothing) Then
                    RaiseEvent aaDORDAVIOMngCalsavoRowDeleting(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOMngCalsavoRow(ByVal row As aaDORDAVIOMngCalsavoRow)
                ' Rows.Remove takes the row out of the collection instead of marking it Deleted,
                ' so no deletion remains for a later data adapter update. A row that is not in
                ' this table throws.
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                ' This schema describes the table as an open sequence plus a diffgram element,
                ' with attributes that name the owning DataSet namespace and this table type. XML
                ' serialization uses it instead of reflecting over the class.
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway DataSet instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard admits zero to unbounded elements from the XML Schema
                ' namespace, which carries the inline schema.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, content is validated only where a matching schema is
                ' available.
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one
                ' diffgram element holding the row data.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' A fixed value ties the serialized table to the namespace of the DataSet that
                ' owns it.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOMngCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when the target namespace is already present can an identical schema exist,
                ' so the byte comparison below is skipped otherwise.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once to s1, and each registered schema in
                        ' the namespace is written to s2 for comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 for each candidate keeps bytes left over from a longer
                            ' earlier schema out of the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths cannot be identical, so only
                            ' equal-length candidates are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop stops at the first differing byte or at the end of s1.
                                ' If the third byte differs, s1.Position stops at 3, short of the
                                ' length, and no match is reported.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end means every byte matched, so the set already
                                ' holds this schema and it is not added again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' This is reached when the namespace was absent or no registered schema matched
                ' byte for byte. A differing schema with the same namespace is therefore added
                ' alongside the existing ones.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class aaDORDAVIOGeneralStaticCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOGeneralStaticCalsavoRow)
            
            ''' <summary>
            ''' The column fields are assigned when the table is constructed or deserialized, and
            ''' the column properties below return them directly.
            ''' </summary>
            Private columnqTable As Global.System.Data.DataColumn
            
            Private columnqColumn As Global.System.Data.DataColumn
            
            Private columnActive As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass runs. BeginInit and EndInit bracket
                ' InitClass so the table's setup is completed as one initialization.
                Me.TableName = "aaDORDAVIOGeneralStaticCalsavo"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As Global.System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its DataSet's value. Otherwise the new table keeps its own inherited setting.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString rather than by reference.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                ' Only table-level settings are copied here; no columns or rows are taken from the
                ' source table.
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns and rows from the serialized data, and
                ' InitVars then binds the typed column fields to them.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTableColumn() As Global.System.Data.DataColumn
                Get
                    ' The column properties return Nothing if the matching column was never bound.
                    Return Me.columnqTable
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qColumnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnqColumn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnActive
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             Global.System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    ' Rows.Count still includes rows marked Deleted until their changes are
                    ' accepted.
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOGeneralStaticCalsavoRow
                Get
                    ' An index outside the range 0 to Count - 1 throws, and the cast relies on
                    ' every stored row being an aaDORDAVIOGeneralStaticCalsavoRow.
                    Return CType(Me.Rows(index),aaDORDAVIOGeneralStaticCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Declared for typed notification before a row in this table changes.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowChanging As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' Declared for typed notification after a row in this table has changed.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowChanged As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
