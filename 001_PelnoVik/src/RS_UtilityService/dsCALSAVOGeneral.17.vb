' Defines two strongly typed tables nested in the dsCALSAVOGeneral DataSet: one holds manager
' records keyed by qManagerCode, and the other has qTable, qColumn and Active columns. For the
' manager table, InitClass builds thirteen columns with their null, length and primary-key rules,
' and InitVars rebinds the column fields by name after cloning or deserialization. The Add, Find,
' New and Remove methods wrap the base Rows collection with typed casts, which work because
' NewRowFromBuilder always builds the typed row. The OnRow overrides let the base DataTable raise
' its own events first and then raise typed events carrying the cast row. GetTypedTableSchema
' describes the table for XML serialization and adds the DataSet schema to a caller's XmlSchemaSet
' unless a byte-identical copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RS_UtilityService
    
    Partial Public Class dsCALSAVOGeneral
        Inherits Global.System.Data.DataSet
        
        Partial Public Class aaDORDAVIOMngCalsavoDataTable
            Inherits Global.System.Data.TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
            
            ''' <summary>
            ''' Raised from OnRowChanging after the base DataTable has raised its own RowChanging
            ''' event, with the row already cast to aaDORDAVIOMngCalsavoRow. The same pattern holds
            ''' for the three events below.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowChanging As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowChanged As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowDeleting As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOMngCalsavoRowDeleted As aaDORDAVIOMngCalsavoRowChangeEventHandler
            
            ''' <summary>
            ''' The row should come from this table's NewRow or NewaaDORDAVIOMngCalsavoRow. Adding a
            ''' row that belongs to another table throws, and a duplicate qManagerCode throws a
            ''' ConstraintException because of the primary key set in InitClass.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Sub AddaaDORDAVIOMngCalsavoRow(ByVal row As aaDORDAVIOMngCalsavoRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. Every parameter maps to a column that
            ''' disallows nulls, so all thirteen values must be supplied with usable values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overloads Function AddaaDORDAVIOMngCalsavoRow(ByVal qManagerCode As String, ByVal ManagerName As String, ByVal ICNoPassportNo As String, ByVal CMSRLNo As String, ByVal InternalExternal As Integer, ByVal Active As Boolean, ByVal Path As String, ByVal StartRow As Integer, ByVal LastUploadDate As Date, ByVal qCountryID As String, ByVal ManagerType As String, ByVal KeyInDate As Date, ByVal KeyInBy As String) As aaDORDAVIOMngCalsavoRow
                Dim rowaaDORDAVIOMngCalsavoRow As aaDORDAVIOMngCalsavoRow = CType(Me.NewRow,aaDORDAVIOMngCalsavoRow)
                ' The array order must match the order in which InitClass adds the columns,
                ' because ItemArray assigns by position. For example, the fifth value,
                ' InternalExternal, lands in the fifth column. Swapping two String parameters
                ' would silently put data in the wrong column.
                Dim columnValuesArray() As Object = New Object() {qManagerCode, ManagerName, ICNoPassportNo, CMSRLNo, InternalExternal, Active, Path, StartRow, LastUploadDate, qCountryID, ManagerType, KeyInDate, KeyInBy}
                ' Assigning ItemArray checks each value against its column, so a qCountryID of
                ' three characters fails here against MaxLength 2, before the row is ever added.
                rowaaDORDAVIOMngCalsavoRow.ItemArray = columnValuesArray
                ' The unique key is enforced on add, so a second row with an existing qManagerCode
                ' fails at this point and the row is not returned.
                Me.Rows.Add(rowaaDORDAVIOMngCalsavoRow)
                Return rowaaDORDAVIOMngCalsavoRow
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function FindByqManagerCode(ByVal qManagerCode As String) As aaDORDAVIOMngCalsavoRow
                ' Rows.Find searches the primary key that InitClass declares through the
                ' UniqueConstraint on qManagerCode. When no row matches, Find returns Nothing and
                ' CType passes Nothing through, so callers must test for Nothing.
                Return CType(Me.Rows.Find(New Object() {qManagerCode}),aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                ' MyBase.Clone copies the schema into a new table obtained from CreateInstance,
                ' but the column fields of that copy are still unset. InitVars must run so its
                ' typed column properties point at the copy's own columns rather than staying
                ' Nothing.
                Dim cln As aaDORDAVIOMngCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOMngCalsavoDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                ' The base Clone and Copy ask this method for the empty instance, which keeps
                ' copies of this table typed as aaDORDAVIOMngCalsavoDataTable instead of a plain
                ' DataTable.
                Return New aaDORDAVIOMngCalsavoDataTable()
            End Function
            
            ''' <summary>
            ''' Looks up each column by name in the existing Columns collection instead of creating
            ''' it. This is used when the columns already exist, after Clone or deserialization. A
            ''' name that is not present gives Nothing for that field.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub InitVars()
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
                ' Column order here defines the positional layout that AddaaDORDAVIOMngCalsavoRow
                ' relies on through ItemArray. Inserting or reordering a column means updating
                ' that array to match.
                Me.columnqManagerCode = New Global.System.Data.DataColumn("qManagerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
                ' The last argument, True, makes this constraint the table's primary key. That is
                ' what lets Rows.Find in FindByqManagerCode work with a single key value.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqManagerCode}, true))
                Me.columnqManagerCode.AllowDBNull = false
                Me.columnqManagerCode.Unique = true
                ' Strings longer than the limit are rejected on assignment. For example, a
                ' 16-character qManagerCode fails, while one of 15 characters is accepted.
                Me.columnqManagerCode.MaxLength = 15
                ' No column in this table has a DefaultValue, so a fresh row holds DBNull in each
                ' field. Every non-null column must be assigned before Rows.Add, or the add fails.
                Me.columnManagerName.AllowDBNull = false
                Me.columnManagerName.MaxLength = 50
                Me.columnICNoPassportNo.AllowDBNull = false
                Me.columnICNoPassportNo.MaxLength = 15
                Me.columnCMSRLNo.AllowDBNull = false
                Me.columnCMSRLNo.MaxLength = 25
                Me.columnInternalExternal.AllowDBNull = false
                Me.columnActive.AllowDBNull = false
                Me.columnPath.AllowDBNull = false
                ' 2147483647 is Integer.MaxValue, so Path has no practical length limit;
                ' ManagerType below uses the same setting.
                Me.columnPath.MaxLength = 2147483647
                Me.columnStartRow.AllowDBNull = false
                Me.columnLastUploadDate.AllowDBNull = false
                Me.columnqCountryID.AllowDBNull = false
                ' A limit of two characters means any longer qCountryID is rejected on assignment.
                Me.columnqCountryID.MaxLength = 2
                Me.columnManagerType.AllowDBNull = false
                Me.columnManagerType.MaxLength = 2147483647
                Me.columnKeyInDate.AllowDBNull = false
                Me.columnKeyInBy.AllowDBNull = false
                Me.columnKeyInBy.MaxLength = 20
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function NewaaDORDAVIOMngCalsavoRow() As aaDORDAVIOMngCalsavoRow
                ' Returns a detached row that has the table's schema but is not yet in Rows. The
                ' caller fills every non-null column and then passes the row to
                ' AddaaDORDAVIOMngCalsavoRow.
                Return CType(Me.NewRow,aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                ' NewRow builds its rows here. The CType casts in AddaaDORDAVIOMngCalsavoRow and
                ' NewaaDORDAVIOMngCalsavoRow rely on every row being an aaDORDAVIOMngCalsavoRow.
                Return New aaDORDAVIOMngCalsavoRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table uses, matching what
            ''' NewRowFromBuilder creates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(aaDORDAVIOMngCalsavoRow)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent aaDORDAVIOMngCalsavoRowChanged(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent aaDORDAVIOMngCalsavoRowChanging(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent aaDORDAVIOMngCalsavoRowDeleted(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent aaDORDAVIOMngCalsavoRowDeleting(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub RemoveaaDORDAVIOMngCalsavoRow(ByVal row As aaDORDAVIOMngCalsavoRow)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                ' A fresh DataSet instance is created only to read its Namespace and serializable
                ' schema; it holds no rows from any caller.
                Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 together with MaxOccurs Decimal.MaxValue lets any number of elements
                ' from the XML Schema namespace appear, including none.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' At least one element from the diffgram namespace is required. Lax processing
                ' validates content only where a matching schema is known.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader match this type back to the DataSet
                ' namespace and to this table's class name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "aaDORDAVIOMngCalsavoDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema is added only when the set may not already hold it. If the target
                ' namespace is absent, the check is skipped and the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Try 
                        Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1. Each candidate with the same
                        ' target namespace is then written into s2 for a byte comparison.
                        dsSchema.Write(s1)
                        Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so each
                            ' comparison starts from an empty buffer.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths cannot be equal, so the byte loop runs
                            ' only when the lengths match. For example, 4,000 bytes against 4,012
                            ' bytes is rejected at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the first pair of bytes
                                ' that differ or when s1 reaches its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 is treated as a match. The existing
                                ' schema is then reused and the method returns without adding a
                                ' second copy.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed on every path, including the early Return
                        ' inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched byte for byte, so
                ' the DataSet schema is registered now.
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
            ''' Holds this table's qTable column; qTableColumn exposes it, and it stays Nothing
            ''' until InitClass has built the column.
            ''' </summary>
            Private columnqTable As Global.System.Data.DataColumn
            
            Private columnqColumn As Global.System.Data.DataColumn
            
            Private columnActive As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub New()
                ' The table name is set before InitClass runs. BeginInit and EndInit bracket the
                ' schema building so that initialization work is deferred until all columns are in
                ' place.
                MyBase.New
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
                ' Case sensitivity is copied only when the source differs from its DataSet;
                ' otherwise the new table keeps its own default.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture name string, so two cultures with the same
                ' name count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                ' As with case sensitivity and locale, the namespace is copied only when the
                ' source overrides its DataSet's namespace.
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public ReadOnly Property qTableColumn() As Global.System.Data.DataColumn
                Get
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
                    Return Me.Rows.Count
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOGeneralStaticCalsavoRow
                Get
                    ' An index outside 0 to Count - 1 throws from the Rows indexer before the cast
                    ' runs.
                    Return CType(Me.Rows(index),aaDORDAVIOGeneralStaticCalsavoRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts to the base RowChanging and RowChanged events, carrying an
            ''' aaDORDAVIOGeneralStaticCalsavoRow.
            ''' </summary>
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowChanging As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Event aaDORDAVIOGeneralStaticCalsavoRowChanged As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
