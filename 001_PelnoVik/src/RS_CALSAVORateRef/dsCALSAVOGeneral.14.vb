' Defines typed DataTables nested in the dsCALSAVOGeneral DataSet: a manager table keyed by
' qManagerCode, and a second table with qTable, qColumn and Active columns. Rows are built with
' NewRow, filled, and added through the Add overloads. Because NewRowFromBuilder returns the typed
' row class, the casts to that class throughout succeed. InitClass creates the columns and
' constraints, while InitVars re-reads the cached column fields from Columns after Clone or
' deserialization. Base row notifications are re-raised as typed events, and GetTypedTableSchema
' supplies the XML schema used when the table is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization

Namespace RS_CALSAVORateRef
Partial Public Class dsCALSAVOGeneral
    Inherits DataSet
    
    Partial Public Class aaDORDAVIOMngCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOMngCalsavoRow)
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, and only when at least one
        ''' handler is attached. Handlers receive the typed row and the DataRowAction.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngCalsavoRowChanging As aaDORDAVIOMngCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the change has been applied to the row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngCalsavoRowChanged As aaDORDAVIOMngCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting while the row's values can still be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngCalsavoRowDeleting As aaDORDAVIOMngCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOMngCalsavoRowDeleted As aaDORDAVIOMngCalsavoRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddaaDORDAVIOMngCalsavoRow(ByVal row As aaDORDAVIOMngCalsavoRow)
            ' The row must be detached and created by this table, for example through
            ' NewaaDORDAVIOMngCalsavoRow. Adding it checks the Constraint1 key, so a duplicate
            ' qManagerCode throws ConstraintException. Every column disallows DBNull, so any
            ' unfilled column throws NoNullAllowedException.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
            Dim rowaaDORDAVIOMngCalsavoRow As aaDORDAVIOMngCalsavoRow = CType(Me.NewRow,aaDORDAVIOMngCalsavoRow)
            ' Positions must match the column order set up in InitClass, because ItemArray assigns
            ' values by index. For example, index 4 is InternalExternal (Integer) and index 8 is
            ' LastUploadDate (Date). Swapping arguments would put values into the wrong columns or
            ' cause conversion errors.
            Dim columnValuesArray() As Object = New Object() {qManagerCode, ManagerName, ICNoPassportNo, CMSRLNo, InternalExternal, Active, Path, StartRow, LastUploadDate, qCountryID, ManagerType, KeyInDate, KeyInBy}
            rowaaDORDAVIOMngCalsavoRow.ItemArray = columnValuesArray
            ' Null and unique checks run here, so a failed add leaves the new row detached and the
            ' table unchanged.
            Me.Rows.Add(rowaaDORDAVIOMngCalsavoRow)
            Return rowaaDORDAVIOMngCalsavoRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByqManagerCode(ByVal qManagerCode As String) As aaDORDAVIOMngCalsavoRow
            ' Rows.Find needs a primary key, which Constraint1 supplies by being created as a
            ' primary key in InitClass. It returns Nothing when no row has that code.
            Return CType(Me.Rows.Find(New Object() {qManagerCode}),aaDORDAVIOMngCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy through CreateInstance and copies the schema. The
            ' copy's cached column fields are not set by that step.
            Dim cln As aaDORDAVIOMngCalsavoDataTable = CType(MyBase.Clone,aaDORDAVIOMngCalsavoDataTable)
            ' Without this call, the column fields of the clone would stay unset even though its
            ' Columns collection is populated.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base operations such as Clone produce this typed class rather than a plain
            ' DataTable.
            Return New aaDORDAVIOMngCalsavoDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name. If no column has this name, the field becomes Nothing, and
            ' anything that uses it then fails.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here defines the ItemArray order relied on by
            ' AddaaDORDAVIOMngCalsavoRow.
            Me.columnqManagerCode = New DataColumn("qManagerCode", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqManagerCode)
            Me.columnManagerName = New DataColumn("ManagerName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagerName)
            Me.columnICNoPassportNo = New DataColumn("ICNoPassportNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnICNoPassportNo)
            Me.columnCMSRLNo = New DataColumn("CMSRLNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCMSRLNo)
            Me.columnInternalExternal = New DataColumn("InternalExternal", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternalExternal)
            Me.columnActive = New DataColumn("Active", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActive)
            Me.columnPath = New DataColumn("Path", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPath)
            Me.columnStartRow = New DataColumn("StartRow", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartRow)
            Me.columnLastUploadDate = New DataColumn("LastUploadDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUploadDate)
            Me.columnqCountryID = New DataColumn("qCountryID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqCountryID)
            Me.columnManagerType = New DataColumn("ManagerType", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManagerType)
            Me.columnKeyInDate = New DataColumn("KeyInDate", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInDate)
            Me.columnKeyInBy = New DataColumn("KeyInBy", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeyInBy)
            ' The final argument True makes qManagerCode the primary key, which is what
            ' FindByqManagerCode relies on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnqManagerCode}, true))
            ' All thirteen columns set AllowDBNull to false, so a row must have every value filled
            ' before it is added.
            Me.columnqManagerCode.AllowDBNull = false
            Me.columnqManagerCode.Unique = true
            ' MaxLength caps string length: 15 here, 50 for ManagerName, 25 for CMSRLNo, 2 for
            ' qCountryID and 20 for KeyInBy.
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
            ' 2147483647 is Integer.MaxValue, so Path is effectively unbounded in length.
            ' ManagerType gets the same setting below.
            Me.columnPath.MaxLength = 2147483647
            Me.columnStartRow.AllowDBNull = false
            Me.columnLastUploadDate.AllowDBNull = false
            Me.columnqCountryID.AllowDBNull = false
            Me.columnqCountryID.MaxLength = 2
            Me.columnManagerType.AllowDBNull = false
            Me.columnManagerType.MaxLength = 2147483647
            Me.columnKeyInDate.AllowDBNull = false
            Me.columnKeyInBy.AllowDBNull = false
            Me.columnKeyInBy.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewaaDORDAVIOMngCalsavoRow() As aaDORDAVIOMngCalsavoRow
            ' Returns a detached row. It only joins the table after a later
            ' AddaaDORDAVIOMngCalsavoRow(row).
            Return CType(Me.NewRow,aaDORDAVIOMngCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow, so every row this table creates is of the typed class.
            Return New aaDORDAVIOMngCalsavoRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base table which row class it holds.
            Return GetType(aaDORDAVIOMngCalsavoRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so the DataTable's own RowChanged fires before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' aaDORDAVIOMngCalsavoRowChangedEvent is the backing delegate of the event. Checking
            ' it skips creating the event args when nobody listens.
            If (Not (Me.aaDORDAVIOMngCalsavoRowChangedEvent) Is Nothing) Then
                ' The cast holds because every row comes from NewRowFromBuilder.
                RaiseEvent aaDORDAVIOMngCalsavoRowChanged(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.aaDORDAVIOMngCalsavoRowChangingEvent) Is Nothing) Then
                ' A handler that throws here stops the pending change from being applied.
                RaiseEvent aaDORDAVIOMngCalsavoRowChanging(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.aaDORDAVIOMngCalsavoRowDeletedEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOMngCalsavoRowDeleted(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires before the row is marked deleted, so handlers can still read its current
            ' values.
            MyBase.OnRowDeleting(e)
            If (Not (Me.aaDORDAVIOMngCalsavoRowDeletingEvent) Is Nothing) Then
                RaiseEvent aaDORDAVIOMngCalsavoRowDeleting(Me, New aaDORDAVIOMngCalsavoRowChangeEvent(CType(e.Row,aaDORDAVIOMngCalsavoRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveaaDORDAVIOMngCalsavoRow(ByVal row As aaDORDAVIOMngCalsavoRow)
            ' Rows.Remove detaches the row outright instead of marking it Deleted. No pending
            ' deletion is left for a later adapter update, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds a complex type whose content is described loosely through wildcards. The real
            ' column definitions come from the DataSet schema added to xs.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsCALSAVOGeneral = New dsCALSAVOGeneral()
            ' The first wildcard allows zero or more elements from the XML Schema namespace.
            ' MaxOccurs of Decimal.MaxValue means unbounded.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the DataSet diffgram
            ' namespace, which is the form table data is written in.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes tie the type to this DataSet's
            ' namespace and to this table class name.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "aaDORDAVIOMngCalsavoDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable returns the schema of the whole DataSet, not just this table.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If xs already has schemas for the DataSet's target namespace, each one is compared
            ' with dsSchema before adding. This avoids registering the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 so that each candidate schema is written into an empty stream.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths are skipped at once. Only equal lengths go
                        ' on to the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads one byte from each stream in lockstep. For example, with two
                            ' 500-byte streams, the loop stops either at the first unequal pair or
                            ' after position 500 is reached in s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned
                            ' without adding dsSchema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both memory streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no candidate schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class aaDORDAVIOGeneralStaticCalsavoDataTable
        Inherits TypedTableBase(Of aaDORDAVIOGeneralStaticCalsavoRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass so the schema is built under the correct name.
            Me.TableName = "aaDORDAVIOGeneralStaticCalsavo"
            ' BeginInit and EndInit bracket column setup, so the table finishes initializing in
            ' one step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only where the source differs from its DataSet. Values the
            ' source inherits from its DataSet are not copied.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by object reference.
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
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores the columns from the serialized data. InitVars then
            ' refreshes the cached column fields, which would otherwise stay unset.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qTableColumn() As DataColumn
            Get
                ' Returns the cached field. It is Nothing until InitClass or InitVars has assigned
                ' it.
                Return Me.columnqTable
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property qColumnColumn() As DataColumn
            Get
                Return Me.columnqColumn
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActiveColumn() As DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count from design-time property grids.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including any marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As aaDORDAVIOGeneralStaticCalsavoRow
            Get
                ' Zero-based. An index outside 0 to Count-1 throws from Rows. The cast assumes
                ' each row in the table is of the typed class.
                Return CType(Me.Rows(index),aaDORDAVIOGeneralStaticCalsavoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised with the typed row before a change is committed to a row of this table.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOGeneralStaticCalsavoRowChanging As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
        
        ''' <summary>
        ''' Raised with the typed row after a change to a row of this table has been applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event aaDORDAVIOGeneralStaticCalsavoRowChanged As aaDORDAVIOGeneralStaticCalsavoRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
