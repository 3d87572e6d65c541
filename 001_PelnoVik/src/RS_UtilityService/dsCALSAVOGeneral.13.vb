' Defines two typed tables nested in the dsCALSAVOGeneral DataSet. _RptMailListDataTable holds
' four string columns keyed by MailGroup, and _RptWidgetUserDataTable holds U_ID, qWidgetType and
' dtCreate, looked up by the first two. Rows are built through NewRow, which calls
' NewRowFromBuilder to make typed rows; they are filled through ItemArray in column order and
' validated by the table's constraints when added to Rows. Change notifications pass through
' overrides that run the base handler before raising the matching typed event. The cached column
' fields are set when the schema is built and rebound by name after cloning or deserialization.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits DataSet
        
        Partial Public Class _RptMailListDataTable
            Inherits TypedTableBase(Of _RptMailListRow)
            
            ''' <summary>
            ''' Raised by OnRowChanging below, after the base DataTable.RowChanging handlers have
            ''' run; handlers get the typed row and the DataRowAction.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowChanging As _RptMailListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowChanged As _RptMailListRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowDeleting As _RptMailListRowChangeEventHandler
            
            ''' <summary>
            ''' Raised by OnRowDeleted below, after the row has been marked deleted and the base
            ''' RowDeleted handlers have run.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptMailListRowDeleted As _RptMailListRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_RptMailListRow(ByVal row As _RptMailListRow)
                ' Rows.Add validates the row against Constraint1 and the column rules set in
                ' InitClass. A duplicate or null MailGroup throws, and the row is not added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_RptMailListRow(ByVal MailGroup As String, ByVal vaDesc As String, ByVal Email As String, ByVal sType As String) As _RptMailListRow
                ' NewRow goes through NewRowFromBuilder, so the cast to _RptMailListRow always
                ' succeeds for rows made by this table.
                Dim _RptMailListRowNew As _RptMailListRow = CType(Me.NewRow,_RptMailListRow)
                ' The values must follow the column order created in InitClass: MailGroup, vaDesc,
                ' Email, sType. Swapping arguments would store values in the wrong columns without
                ' any error, as long as the lengths fit.
                Dim columnValuesArray() As Object = New Object() {MailGroup, vaDesc, Email, sType}
                _RptMailListRowNew.ItemArray = columnValuesArray
                ' A second call such as Add_RptMailListRow("G1", "a", "b", Nothing) after a row
                ' with MailGroup "G1" exists throws ConstraintException. A MailGroup longer than
                ' 20 characters is rejected with an ArgumentException when the value is assigned.
                ' sType may be Nothing, because it is the only column here that allows DBNull.
                Me.Rows.Add(_RptMailListRowNew)
                Return _RptMailListRowNew
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByMailGroup(ByVal MailGroup As String) As _RptMailListRow
                ' Rows.Find searches by the primary key set through Constraint1, which is
                ' MailGroup alone. It returns Nothing when no row matches, so callers must check
                ' the result before using it.
                Return CType(Me.Rows.Find(New Object() {MailGroup}),_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' MyBase.Clone creates the new table through CreateInstance and copies the schema
                ' into it. The cached column fields of the copy then have to be re-pointed at the
                ' clone's own columns.
                Dim cln As _RptMailListDataTable = CType(MyBase.Clone,_RptMailListDataTable)
                ' Without this call the column fields of the clone could refer to columns of
                ' another table, and typed accessors would read the wrong DataColumn objects.
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' DataTable.Clone and related copy operations call this to get an instance of the
                ' typed table rather than a plain DataTable.
                Return New _RptMailListDataTable
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnMailGroup = MyBase.Columns("MailGroup")
                Me.columnvaDesc = MyBase.Columns("vaDesc")
                Me.columnEmail = MyBase.Columns("Email")
                Me.columnsType = MyBase.Columns("sType")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Sub InitClass()
                ' The columns are added in this order, which is the order ItemArray and
                ' Add_RptMailListRow rely on.
                Me.columnMailGroup = New DataColumn("MailGroup", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMailGroup)
                Me.columnvaDesc = New DataColumn("vaDesc", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnvaDesc)
                Me.columnEmail = New DataColumn("Email", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnEmail)
                Me.columnsType = New DataColumn("sType", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnsType)
                ' The final True makes this unique constraint the table's primary key on
                ' MailGroup, and FindByMailGroup depends on that key.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnMailGroup}, true))
                Me.columnMailGroup.AllowDBNull = false
                Me.columnMailGroup.Unique = true
                Me.columnMailGroup.MaxLength = 20
                Me.columnvaDesc.AllowDBNull = false
                Me.columnvaDesc.MaxLength = 50
                Me.columnEmail.AllowDBNull = false
                ' Integer.MaxValue, so Email has no practical length limit, while MailGroup,
                ' vaDesc and sType are capped at 20, 50 and 10 characters.
                Me.columnEmail.MaxLength = 2147483647
                ' sType is not marked AllowDBNull = False, so it is the one column here that
                ' accepts DBNull.
                Me.columnsType.MaxLength = 10
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function New_RptMailListRow() As _RptMailListRow
                ' Returns a detached row that is not yet in Rows. MailGroup, vaDesc and Email must
                ' be set before the row is passed to Add_RptMailListRow, or adding it fails on the
                ' non-null rules.
                Return CType(Me.NewRow,_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' DataTable calls this from NewRow. Creating the typed row here is what makes
                ' every cast from DataRow to _RptMailListRow in this class valid.
                Return New _RptMailListRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells DataTable which row class to use when it creates row arrays, for example
                ' in Select results.
                Return GetType(_RptMailListRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' Calling the base first lets ordinary RowChanged subscribers see the change
                ' before the typed _RptMailListRowChanged subscribers.
                MyBase.OnRowChanged(e)
                RaiseEvent _RptMailListRowChanged(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Handlers of the typed Changing event run after the base handlers. An exception
                ' thrown from either cancels the pending change.
                MyBase.OnRowChanging(e)
                RaiseEvent _RptMailListRowChanging(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent _RptMailListRowDeleted(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Base handlers run first; the typed event then gives subscribers the row before
                ' it is marked deleted.
                MyBase.OnRowDeleting(e)
                RaiseEvent _RptMailListRowDeleting(Me, New _RptMailListRowChangeEvent(CType(e.Row,_RptMailListRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub Remove_RptMailListRow(ByVal row As _RptMailListRow)
                ' Rows.Remove detaches the row at once instead of marking it Deleted as row.Delete
                ' would. A data adapter update will therefore not send a delete for a row removed
                ' this way.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral
                ' Allows any number of elements from the XML Schema namespace, including none,
                ' because Decimal.MaxValue serves as an unbounded MaxOccurs.
                Dim any1 As XmlSchemaAny = New XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' Requires at least one element from the DataSet diffgram namespace, which is
                ' where the table's row data is carried.
                Dim any2 As XmlSchemaAny = New XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute1.Name = "namespace"
                ' Fixes the namespace attribute to the DataSet's namespace so a reader can match
                ' the XML back to this DataSet type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                ' Records the typed table class name in the schema so the matching table type can
                ' be identified on reading.
                attribute2.FixedValue = "_RptMailListDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Checks only whether xs already holds a schema for the same target namespace. The
                ' comparison below then decides whether that schema is the one about to be added.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As New System.IO.MemoryStream
                    Dim s2 As New System.IO.MemoryStream
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' Serializes the DataSet schema once into s1, so each candidate schema can
                        ' be compared against it as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' Clears s2 before each candidate, so bytes from a previous candidate
                            ' cannot affect the length check or the comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without reading their
                            ' bytes, because they cannot match byte for byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is taken as a match. The function then
                                ' returns without adding dsSchema again, and the Finally block
                                ' still closes both streams.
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
                ' Reached when no equal schema was found for that namespace, so xs ends up holding
                ' the DataSet schema that the returned type refers to.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class _RptWidgetUserDataTable
            Inherits TypedTableBase(Of _RptWidgetUserRow)
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' BeginInit and EndInit bracket InitClass, so the columns and constraints it
                ' creates are applied together when EndInit runs.
                MyBase.New
                Me.TableName = "_RptWidgetUser"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when they differ from the
                ' owning DataSet's value. When they are equal, the table keeps following the
                ' DataSet's setting. Prefix and MinimumCapacity are always copied.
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor rebuilds the columns from the serialized data. InitVars
                ' then binds the cached column fields to those columns by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property U_IDColumn() As DataColumn
                Get
                    Return Me.columnU_ID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qWidgetTypeColumn() As DataColumn
                Get
                    Return Me.columnqWidgetType
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property dtCreateColumn() As DataColumn
                Get
                    Return Me.columndtCreate
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As _RptWidgetUserRow
                Get
                    ' An index outside 0 to Count - 1 throws IndexOutOfRangeException from the
                    ' Rows collection.
                    Return CType(Me.Rows(index),_RptWidgetUserRow)
                End Get
            End Property
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptWidgetUserRowChanging As _RptWidgetUserRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptWidgetUserRowChanged As _RptWidgetUserRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptWidgetUserRowDeleting As _RptWidgetUserRowChangeEventHandler
            
            ''' <summary>
            ''' Handlers receive the typed _RptWidgetUserRow and the DataRowAction of the deletion.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event _RptWidgetUserRowDeleted As _RptWidgetUserRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub Add_RptWidgetUserRow(ByVal row As _RptWidgetUserRow)
                ' Rows.Add applies the table's constraints, so a row whose key values are already
                ' present throws ConstraintException and is not added.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function Add_RptWidgetUserRow(ByVal U_ID As String, ByVal qWidgetType As String, ByVal dtCreate As Date) As _RptWidgetUserRow
                Dim _RptWidgetUserRowNew As _RptWidgetUserRow = CType(Me.NewRow,_RptWidgetUserRow)
                ' The values must follow the table's column order of U_ID, qWidgetType, dtCreate.
                ' dtCreate is a Date value, so it is never Nothing here.
                Dim columnValuesArray() As Object = New Object() {U_ID, qWidgetType, dtCreate}
                _RptWidgetUserRowNew.ItemArray = columnValuesArray
                Me.Rows.Add(_RptWidgetUserRowNew)
                Return _RptWidgetUserRowNew
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByU_IDqWidgetType(ByVal U_ID As String, ByVal qWidgetType As String) As _RptWidgetUserRow
                ' The key values are passed as U_ID first, then qWidgetType. Rows.Find matches
                ' them against the table's primary key columns in that order, returns Nothing when
                ' no row matches and throws MissingPrimaryKeyException if the table has no primary
                ' key.
                Return CType(Me.Rows.Find(New Object() {U_ID, qWidgetType}),_RptWidgetUserRow)
            End Function
            
        End Class
        
    End Class
    
End Namespace
